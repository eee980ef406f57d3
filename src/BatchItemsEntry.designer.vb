Partial Class BatchItemsEntry
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BatchItemsEntry))
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.poIdTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.SearchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SearchCreationby = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.SeachBatchNoteTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.SearchEntryTypeLookUpEdit = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.SearchBatchIdTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SearchWarehouseListLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TxtPageSize = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnLast = New DevExpress.XtraEditors.SimpleButton()
        Me.PageStr = New DevExpress.XtraEditors.LabelControl()
        Me.BtnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPre = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnFirst = New DevExpress.XtraEditors.SimpleButton()
        Me.BatchListGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Location = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.from = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.datetime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Creationby = New DevExpress.XtraEditors.TextEdit()
        Me.EntryTypeLookUpEdit = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.NewBatchBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.CreationDateTime = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.BatchApplyBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.BatchTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.BatchNoteTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.WarehouseListLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.warehouseid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.idchecked = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.logId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.quantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.img = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.sku = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProductEnName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.size = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colorEN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.weight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.inventoryQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.itemId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.upc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.username = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemImageEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.LayoutView2 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.LayoutViewCard2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.EntryQtyTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.addandprint = New DevExpress.XtraEditors.ToggleSwitch()
        Me.ScanSkuTxtEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.summaryTxt = New DevExpress.XtraEditors.LabelControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.StaPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.staDgv = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExportExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemImageEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.LayoutView3 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.LayoutViewCard3 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.statisticsBtn = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.poIdTxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchCreationby.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeachBatchNoteTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchEntryTypeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchBatchIdTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchWarehouseListLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchListGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Creationby.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntryTypeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreationDateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchNoteTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarehouseListLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage2.SuspendLayout()
        CType(Me.EntryQtyTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.addandprint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScanSkuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StaPanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.staDgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.LabelControl28)
        Me.GroupControl5.Controls.Add(Me.poIdTxt)
        Me.GroupControl5.Controls.Add(Me.LabelControl27)
        Me.GroupControl5.Controls.Add(Me.SearchBtn)
        Me.GroupControl5.Controls.Add(Me.SearchCreationby)
        Me.GroupControl5.Controls.Add(Me.LabelControl21)
        Me.GroupControl5.Controls.Add(Me.SeachBatchNoteTxtEdit)
        Me.GroupControl5.Controls.Add(Me.LabelControl22)
        Me.GroupControl5.Controls.Add(Me.LabelControl19)
        Me.GroupControl5.Controls.Add(Me.SearchEntryTypeLookUpEdit)
        Me.GroupControl5.Controls.Add(Me.LabelControl20)
        Me.GroupControl5.Controls.Add(Me.LabelControl17)
        Me.GroupControl5.Controls.Add(Me.LabelControl15)
        Me.GroupControl5.Controls.Add(Me.LabelControl18)
        Me.GroupControl5.Controls.Add(Me.SearchBatchIdTxtEdit)
        Me.GroupControl5.Controls.Add(Me.SearchWarehouseListLookUp)
        Me.GroupControl5.Controls.Add(Me.LabelControl16)
        Me.GroupControl5.Controls.Add(Me.LabelControl13)
        Me.GroupControl5.Controls.Add(Me.LabelControl14)
        Me.GroupControl5.Location = New System.Drawing.Point(14, 13)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(729, 173)
        Me.GroupControl5.TabIndex = 6
        Me.GroupControl5.Text = "Batch Search/搜索"
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(14, 118)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl28.TabIndex = 66
        Me.LabelControl28.Text = "采购单号:"
        '
        'poIdTxt
        '
        Me.poIdTxt.Location = New System.Drawing.Point(72, 110)
        Me.poIdTxt.Name = "poIdTxt"
        Me.poIdTxt.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.poIdTxt.Properties.Mask.EditMask = "d"
        Me.poIdTxt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.poIdTxt.Size = New System.Drawing.Size(154, 20)
        Me.poIdTxt.TabIndex = 65
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(24, 102)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(33, 14)
        Me.LabelControl27.TabIndex = 64
        Me.LabelControl27.Text = "Po Id:"
        '
        'SearchBtn
        '
        Me.SearchBtn.Image = CType(resources.GetObject("SearchBtn.Image"), System.Drawing.Image)
        Me.SearchBtn.Location = New System.Drawing.Point(612, 114)
        Me.SearchBtn.Name = "SearchBtn"
        Me.SearchBtn.Size = New System.Drawing.Size(112, 50)
        Me.SearchBtn.TabIndex = 60
        Me.SearchBtn.Text = "Search/搜索"
        '
        'SearchCreationby
        '
        Me.SearchCreationby.Location = New System.Drawing.Point(78, 146)
        Me.SearchCreationby.Name = "SearchCreationby"
        Me.SearchCreationby.Size = New System.Drawing.Size(148, 20)
        Me.SearchCreationby.TabIndex = 63
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(24, 154)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl21.TabIndex = 61
        Me.LabelControl21.Text = "创建人:"
        '
        'SeachBatchNoteTxtEdit
        '
        Me.SeachBatchNoteTxtEdit.Location = New System.Drawing.Point(297, 110)
        Me.SeachBatchNoteTxtEdit.Name = "SeachBatchNoteTxtEdit"
        Me.SeachBatchNoteTxtEdit.Size = New System.Drawing.Size(173, 20)
        Me.SeachBatchNoteTxtEdit.TabIndex = 62
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(6, 138)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl22.TabIndex = 60
        Me.LabelControl22.Text = "Creation by:"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(258, 118)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl19.TabIndex = 61
        Me.LabelControl19.Text = "备注:"
        '
        'SearchEntryTypeLookUpEdit
        '
        Me.SearchEntryTypeLookUpEdit.EditValue = ""
        Me.SearchEntryTypeLookUpEdit.Location = New System.Drawing.Point(297, 75)
        Me.SearchEntryTypeLookUpEdit.Name = "SearchEntryTypeLookUpEdit"
        Me.SearchEntryTypeLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SearchEntryTypeLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchEntryTypeLookUpEdit.Properties.NullText = ""
        Me.SearchEntryTypeLookUpEdit.Properties.View = Me.GridView6
        Me.SearchEntryTypeLookUpEdit.Size = New System.Drawing.Size(173, 20)
        Me.SearchEntryTypeLookUpEdit.TabIndex = 62
        '
        'GridView6
        '
        Me.GridView6.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView6.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView6.AppearancePrint.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView6.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18})
        Me.GridView6.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView6.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView6.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "ID"
        Me.GridColumn15.FieldName = "id"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        Me.GridColumn15.Width = 30
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Type"
        Me.GridColumn16.FieldName = "typeEn"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        Me.GridColumn16.Width = 80
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "方式"
        Me.GridColumn17.FieldName = "typeCn"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 2
        Me.GridColumn17.Width = 60
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Note/备注"
        Me.GridColumn18.FieldName = "note"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        Me.GridColumn18.Width = 150
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(258, 102)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl20.TabIndex = 60
        Me.LabelControl20.Text = "Note:"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(246, 83)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl17.TabIndex = 61
        Me.LabelControl17.Text = "来源:"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(33, 83)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl15.TabIndex = 62
        Me.LabelControl15.Text = "位置:"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(246, 67)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl18.TabIndex = 60
        Me.LabelControl18.Text = "From:"
        '
        'SearchBatchIdTxtEdit
        '
        Me.SearchBatchIdTxtEdit.Location = New System.Drawing.Point(72, 34)
        Me.SearchBatchIdTxtEdit.Name = "SearchBatchIdTxtEdit"
        Me.SearchBatchIdTxtEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SearchBatchIdTxtEdit.Properties.Mask.EditMask = "d"
        Me.SearchBatchIdTxtEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.SearchBatchIdTxtEdit.Size = New System.Drawing.Size(154, 20)
        Me.SearchBatchIdTxtEdit.TabIndex = 60
        '
        'SearchWarehouseListLookUp
        '
        Me.SearchWarehouseListLookUp.EditValue = ""
        Me.SearchWarehouseListLookUp.Location = New System.Drawing.Point(72, 75)
        Me.SearchWarehouseListLookUp.Name = "SearchWarehouseListLookUp"
        Me.SearchWarehouseListLookUp.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.SearchWarehouseListLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchWarehouseListLookUp.Properties.NullText = ""
        Me.SearchWarehouseListLookUp.Size = New System.Drawing.Size(154, 20)
        Me.SearchWarehouseListLookUp.TabIndex = 61
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(14, 68)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(50, 14)
        Me.LabelControl16.TabIndex = 60
        Me.LabelControl16.Text = "Location:"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(19, 45)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl13.TabIndex = 61
        Me.LabelControl13.Text = "批次号:"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(6, 27)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(58, 14)
        Me.LabelControl14.TabIndex = 60
        Me.LabelControl14.Text = "Batch No.:"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.TxtPageSize)
        Me.GroupControl2.Controls.Add(Me.LabelControl26)
        Me.GroupControl2.Controls.Add(Me.BtnLast)
        Me.GroupControl2.Controls.Add(Me.PageStr)
        Me.GroupControl2.Controls.Add(Me.BtnNext)
        Me.GroupControl2.Controls.Add(Me.BtnPre)
        Me.GroupControl2.Controls.Add(Me.BtnFirst)
        Me.GroupControl2.Controls.Add(Me.BatchListGridControl)
        Me.GroupControl2.Location = New System.Drawing.Point(14, 187)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(729, 580)
        Me.GroupControl2.TabIndex = 7
        Me.GroupControl2.Text = "Batch Information"
        '
        'TxtPageSize
        '
        Me.TxtPageSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtPageSize.EditValue = "50"
        Me.TxtPageSize.Location = New System.Drawing.Point(317, 552)
        Me.TxtPageSize.Name = "TxtPageSize"
        Me.TxtPageSize.Properties.Mask.BeepOnError = True
        Me.TxtPageSize.Properties.Mask.EditMask = "d"
        Me.TxtPageSize.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TxtPageSize.Size = New System.Drawing.Size(36, 20)
        Me.TxtPageSize.TabIndex = 39
        '
        'LabelControl26
        '
        Me.LabelControl26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl26.Location = New System.Drawing.Point(261, 557)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl26.TabIndex = 38
        Me.LabelControl26.Text = "PageSize:"
        '
        'BtnLast
        '
        Me.BtnLast.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnLast.Image = CType(resources.GetObject("BtnLast.Image"), System.Drawing.Image)
        Me.BtnLast.Location = New System.Drawing.Point(623, 552)
        Me.BtnLast.Name = "BtnLast"
        Me.BtnLast.Size = New System.Drawing.Size(78, 23)
        Me.BtnLast.TabIndex = 37
        Me.BtnLast.Text = "Last"
        '
        'PageStr
        '
        Me.PageStr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PageStr.Location = New System.Drawing.Point(513, 558)
        Me.PageStr.Name = "PageStr"
        Me.PageStr.Size = New System.Drawing.Size(19, 14)
        Me.PageStr.TabIndex = 36
        Me.PageStr.Text = "*/*"
        '
        'BtnNext
        '
        Me.BtnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnNext.Image = CType(resources.GetObject("BtnNext.Image"), System.Drawing.Image)
        Me.BtnNext.Location = New System.Drawing.Point(548, 552)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(66, 23)
        Me.BtnNext.TabIndex = 35
        Me.BtnNext.Text = "Next"
        '
        'BtnPre
        '
        Me.BtnPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPre.Image = CType(resources.GetObject("BtnPre.Image"), System.Drawing.Image)
        Me.BtnPre.Location = New System.Drawing.Point(429, 552)
        Me.BtnPre.Name = "BtnPre"
        Me.BtnPre.Size = New System.Drawing.Size(71, 23)
        Me.BtnPre.TabIndex = 34
        Me.BtnPre.Text = "Previous"
        '
        'BtnFirst
        '
        Me.BtnFirst.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnFirst.Image = CType(resources.GetObject("BtnFirst.Image"), System.Drawing.Image)
        Me.BtnFirst.Location = New System.Drawing.Point(362, 552)
        Me.BtnFirst.Name = "BtnFirst"
        Me.BtnFirst.Size = New System.Drawing.Size(63, 23)
        Me.BtnFirst.TabIndex = 33
        Me.BtnFirst.Text = "First"
        '
        'BatchListGridControl
        '
        Me.BatchListGridControl.AllowDrop = True
        Me.BatchListGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BatchListGridControl.Location = New System.Drawing.Point(2, 21)
        Me.BatchListGridControl.MainView = Me.GridView3
        Me.BatchListGridControl.Name = "BatchListGridControl"
        Me.BatchListGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit2, Me.RepositoryItemPictureEdit2, Me.RepositoryItemImageEdit1, Me.RepositoryItemTextEdit5, Me.RepositoryItemTextEdit6})
        Me.BatchListGridControl.Size = New System.Drawing.Size(725, 557)
        Me.BatchListGridControl.TabIndex = 32
        Me.BatchListGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3, Me.LayoutView1})
        '
        'GridView3
        '
        Me.GridView3.ActiveFilterEnabled = False
        Me.GridView3.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView3.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView3.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView3.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.id, Me.Location, Me.from, Me.GridColumn22, Me.datetime, Me.name, Me.GridColumn6, Me.GridColumn7})
        Me.GridView3.DetailHeight = 600
        Me.GridView3.GridControl = Me.BatchListGridControl
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView3.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView3.OptionsBehavior.AllowSortAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView3.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView3.OptionsCustomization.AllowGroup = False
        Me.GridView3.OptionsCustomization.AllowQuickHideColumns = False
        Me.GridView3.OptionsCustomization.AllowSort = False
        Me.GridView3.OptionsCustomization.CustomizationFormSnapMode = DevExpress.Utils.Controls.SnapMode.[Default]
        Me.GridView3.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridView3.OptionsFilter.AllowFilterEditor = False
        Me.GridView3.OptionsSelection.CheckBoxSelectorColumnWidth = 80
        Me.GridView3.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 30
        '
        'id
        '
        Me.id.Caption = "id"
        Me.id.FieldName = "id"
        Me.id.Name = "id"
        Me.id.OptionsColumn.AllowEdit = False
        Me.id.OptionsColumn.ReadOnly = True
        Me.id.Visible = True
        Me.id.VisibleIndex = 0
        Me.id.Width = 57
        '
        'Location
        '
        Me.Location.Caption = "Location"
        Me.Location.FieldName = "warehouseName"
        Me.Location.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.Location.Name = "Location"
        Me.Location.OptionsColumn.AllowEdit = False
        Me.Location.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.Location.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.Location.OptionsColumn.ReadOnly = True
        Me.Location.Visible = True
        Me.Location.VisibleIndex = 2
        Me.Location.Width = 72
        '
        'from
        '
        Me.from.Caption = "Type"
        Me.from.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.from.FieldName = "typeEn"
        Me.from.Name = "from"
        Me.from.OptionsColumn.AllowEdit = False
        Me.from.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.from.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.from.OptionsColumn.ReadOnly = True
        Me.from.Visible = True
        Me.from.VisibleIndex = 3
        Me.from.Width = 85
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Qty"
        Me.GridColumn22.FieldName = "productQty"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.OptionsColumn.ReadOnly = True
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 4
        Me.GridColumn22.Width = 48
        '
        'datetime
        '
        Me.datetime.Caption = "date time"
        Me.datetime.ColumnEdit = Me.RepositoryItemTextEdit5
        Me.datetime.FieldName = "batchCreationDateTime"
        Me.datetime.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.datetime.Name = "datetime"
        Me.datetime.OptionsColumn.AllowEdit = False
        Me.datetime.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.datetime.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.datetime.OptionsColumn.ReadOnly = True
        Me.datetime.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowOnlyInEditor
        Me.datetime.Visible = True
        Me.datetime.VisibleIndex = 1
        Me.datetime.Width = 74
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Mask.BeepOnError = True
        Me.RepositoryItemTextEdit5.Mask.EditMask = "c"
        Me.RepositoryItemTextEdit5.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        '
        'name
        '
        Me.name.Caption = "name"
        Me.name.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.name.FieldName = "batchCreationBy"
        Me.name.Name = "name"
        Me.name.OptionsColumn.AllowEdit = False
        Me.name.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.name.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.name.OptionsColumn.ReadOnly = True
        Me.name.Visible = True
        Me.name.VisibleIndex = 6
        Me.name.Width = 67
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "poId"
        Me.GridColumn6.FieldName = "poId"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 7
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "note"
        Me.GridColumn7.FieldName = "batchNote"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        '
        'RepositoryItemPictureEdit2
        '
        Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
        Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.RepositoryItemPictureEdit2.ZoomAccelerationFactor = 1.0R
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.Mask.BeepOnError = True
        Me.RepositoryItemTextEdit6.Mask.EditMask = "n"
        Me.RepositoryItemTextEdit6.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        '
        'LayoutView1
        '
        Me.LayoutView1.GridControl = Me.BatchListGridControl
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.TemplateCard = Me.LayoutViewCard1
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard1.Name = "layoutViewTemplateCard"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.Creationby)
        Me.GroupControl1.Controls.Add(Me.EntryTypeLookUpEdit)
        Me.GroupControl1.Controls.Add(Me.NewBatchBtn)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.CreationDateTime)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.BatchApplyBtn)
        Me.GroupControl1.Controls.Add(Me.BatchTxtEdit)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.BatchNoteTxtEdit)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.WarehouseListLookUp)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(749, 13)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(792, 173)
        Me.GroupControl1.TabIndex = 8
        Me.GroupControl1.Text = "Batch Info"
        '
        'Creationby
        '
        Me.Creationby.Location = New System.Drawing.Point(405, 146)
        Me.Creationby.Name = "Creationby"
        Me.Creationby.Properties.ReadOnly = True
        Me.Creationby.Size = New System.Drawing.Size(173, 20)
        Me.Creationby.TabIndex = 55
        '
        'EntryTypeLookUpEdit
        '
        Me.EntryTypeLookUpEdit.EditValue = ""
        Me.EntryTypeLookUpEdit.Location = New System.Drawing.Point(405, 76)
        Me.EntryTypeLookUpEdit.Name = "EntryTypeLookUpEdit"
        Me.EntryTypeLookUpEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.EntryTypeLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EntryTypeLookUpEdit.Properties.NullText = ""
        Me.EntryTypeLookUpEdit.Size = New System.Drawing.Size(173, 20)
        Me.EntryTypeLookUpEdit.TabIndex = 58
        '
        'NewBatchBtn
        '
        Me.NewBatchBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NewBatchBtn.ImageUri.Uri = "AddItem"
        Me.NewBatchBtn.Location = New System.Drawing.Point(677, 24)
        Me.NewBatchBtn.Name = "NewBatchBtn"
        Me.NewBatchBtn.Size = New System.Drawing.Size(110, 34)
        Me.NewBatchBtn.TabIndex = 56
        Me.NewBatchBtn.Text = "New"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(346, 152)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl11.TabIndex = 54
        Me.LabelControl11.Text = "创建人:"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(328, 136)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl12.TabIndex = 53
        Me.LabelControl12.Text = "Creation by:"
        '
        'CreationDateTime
        '
        Me.CreationDateTime.Location = New System.Drawing.Point(94, 142)
        Me.CreationDateTime.Name = "CreationDateTime"
        Me.CreationDateTime.Properties.ReadOnly = True
        Me.CreationDateTime.Size = New System.Drawing.Size(222, 20)
        Me.CreationDateTime.TabIndex = 52
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(30, 150)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl9.TabIndex = 51
        Me.LabelControl9.Text = "创建时间:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(12, 134)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(77, 14)
        Me.LabelControl10.TabIndex = 50
        Me.LabelControl10.Text = "Creation time:"
        '
        'BatchApplyBtn
        '
        Me.BatchApplyBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BatchApplyBtn.Location = New System.Drawing.Point(694, 136)
        Me.BatchApplyBtn.Name = "BatchApplyBtn"
        Me.BatchApplyBtn.Size = New System.Drawing.Size(90, 27)
        Me.BatchApplyBtn.TabIndex = 49
        Me.BatchApplyBtn.Text = "Apply/提交"
        '
        'BatchTxtEdit
        '
        Me.BatchTxtEdit.Location = New System.Drawing.Point(83, 30)
        Me.BatchTxtEdit.Name = "BatchTxtEdit"
        Me.BatchTxtEdit.Properties.ReadOnly = True
        Me.BatchTxtEdit.Size = New System.Drawing.Size(222, 20)
        Me.BatchTxtEdit.TabIndex = 48
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(29, 38)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl7.TabIndex = 47
        Me.LabelControl7.Text = "批次号:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(16, 19)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(58, 14)
        Me.LabelControl8.TabIndex = 46
        Me.LabelControl8.Text = "Batch No.:"
        '
        'BatchNoteTxtEdit
        '
        Me.BatchNoteTxtEdit.Location = New System.Drawing.Point(83, 104)
        Me.BatchNoteTxtEdit.Name = "BatchNoteTxtEdit"
        Me.BatchNoteTxtEdit.Size = New System.Drawing.Size(495, 20)
        Me.BatchNoteTxtEdit.TabIndex = 45
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(43, 113)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl5.TabIndex = 44
        Me.LabelControl5.Text = "备注:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(43, 97)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl6.TabIndex = 43
        Me.LabelControl6.Text = "Note:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(43, 79)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl4.TabIndex = 42
        Me.LabelControl4.Text = "位置:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(353, 84)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl2.TabIndex = 41
        Me.LabelControl2.Text = "来源:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(353, 68)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl3.TabIndex = 39
        Me.LabelControl3.Text = "From:"
        '
        'WarehouseListLookUp
        '
        Me.WarehouseListLookUp.EditValue = ""
        Me.WarehouseListLookUp.Location = New System.Drawing.Point(83, 71)
        Me.WarehouseListLookUp.Name = "WarehouseListLookUp"
        Me.WarehouseListLookUp.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.WarehouseListLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.WarehouseListLookUp.Properties.NullText = ""
        Me.WarehouseListLookUp.Properties.View = Me.GridView2
        Me.WarehouseListLookUp.Size = New System.Drawing.Size(173, 20)
        Me.WarehouseListLookUp.TabIndex = 37
        '
        'GridView2
        '
        Me.GridView2.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView2.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView2.AppearancePrint.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView2.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.warehouseid, Me.GridColumn2, Me.GridColumn4})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'warehouseid
        '
        Me.warehouseid.Caption = "ID"
        Me.warehouseid.FieldName = "id"
        Me.warehouseid.Name = "warehouseid"
        Me.warehouseid.Visible = True
        Me.warehouseid.VisibleIndex = 0
        Me.warehouseid.Width = 30
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "name"
        Me.GridColumn2.FieldName = "name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "location"
        Me.GridColumn4.FieldName = "location"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(24, 64)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Location:"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.GridControl2)
        Me.GroupControl3.Location = New System.Drawing.Point(749, 381)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(792, 342)
        Me.GroupControl3.TabIndex = 9
        Me.GroupControl3.Text = "Date Entry"
        '
        'GridControl2
        '
        Me.GridControl2.AllowDrop = True
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 21)
        Me.GridControl2.MainView = Me.GridView4
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryItemImageEdit2, Me.RepositoryItemCheckEdit3})
        Me.GridControl2.Size = New System.Drawing.Size(788, 319)
        Me.GridControl2.TabIndex = 33
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4, Me.LayoutView2, Me.GridView1})
        '
        'GridView4
        '
        Me.GridView4.ActiveFilterEnabled = False
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.idchecked, Me.logId, Me.quantity, Me.img, Me.sku, Me.ProductEnName, Me.size, Me.colorEN, Me.GridColumn5, Me.weight, Me.inventoryQuantity, Me.itemId, Me.upc, Me.GridColumn1, Me.username})
        Me.GridView4.DetailHeight = 600
        Me.GridView4.GridControl = Me.GridControl2
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView4.OptionsCustomization.CustomizationFormSnapMode = DevExpress.Utils.Controls.SnapMode.[Default]
        Me.GridView4.OptionsSelection.CheckBoxSelectorColumnWidth = 80
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView4.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView4.RowHeight = 60
        '
        'idchecked
        '
        Me.idchecked.Caption = "Check"
        Me.idchecked.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.idchecked.FieldName = "idchecked"
        Me.idchecked.Name = "idchecked"
        Me.idchecked.Visible = True
        Me.idchecked.VisibleIndex = 0
        Me.idchecked.Width = 25
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'logId
        '
        Me.logId.Caption = "logId"
        Me.logId.FieldName = "logId"
        Me.logId.Name = "logId"
        Me.logId.Visible = True
        Me.logId.VisibleIndex = 1
        Me.logId.Width = 21
        '
        'quantity
        '
        Me.quantity.AppearanceCell.BackColor = System.Drawing.Color.Moccasin
        Me.quantity.AppearanceCell.Options.UseBackColor = True
        Me.quantity.Caption = "qty"
        Me.quantity.FieldName = "quantity"
        Me.quantity.Name = "quantity"
        Me.quantity.Visible = True
        Me.quantity.VisibleIndex = 8
        Me.quantity.Width = 39
        '
        'img
        '
        Me.img.Caption = "img"
        Me.img.FieldName = "img"
        Me.img.Name = "img"
        Me.img.Visible = True
        Me.img.VisibleIndex = 2
        Me.img.Width = 41
        '
        'sku
        '
        Me.sku.Caption = "sku"
        Me.sku.FieldName = "sku"
        Me.sku.Name = "sku"
        Me.sku.Visible = True
        Me.sku.VisibleIndex = 3
        Me.sku.Width = 50
        '
        'ProductEnName
        '
        Me.ProductEnName.Caption = "Product Name"
        Me.ProductEnName.FieldName = "ProductEnName"
        Me.ProductEnName.Name = "ProductEnName"
        Me.ProductEnName.Visible = True
        Me.ProductEnName.VisibleIndex = 4
        Me.ProductEnName.Width = 126
        '
        'size
        '
        Me.size.Caption = "size"
        Me.size.FieldName = "size"
        Me.size.Name = "size"
        Me.size.Visible = True
        Me.size.VisibleIndex = 6
        Me.size.Width = 49
        '
        'colorEN
        '
        Me.colorEN.Caption = "color"
        Me.colorEN.FieldName = "colorEN"
        Me.colorEN.Name = "colorEN"
        Me.colorEN.Visible = True
        Me.colorEN.VisibleIndex = 5
        Me.colorEN.Width = 67
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "model"
        Me.GridColumn5.FieldName = "model"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 7
        Me.GridColumn5.Width = 56
        '
        'weight
        '
        Me.weight.Caption = "weight"
        Me.weight.FieldName = "weight"
        Me.weight.Name = "weight"
        Me.weight.Visible = True
        Me.weight.VisibleIndex = 11
        Me.weight.Width = 51
        '
        'inventoryQuantity
        '
        Me.inventoryQuantity.Caption = "inventory"
        Me.inventoryQuantity.FieldName = "inventoryQuantity"
        Me.inventoryQuantity.Name = "inventoryQuantity"
        Me.inventoryQuantity.Visible = True
        Me.inventoryQuantity.VisibleIndex = 9
        Me.inventoryQuantity.Width = 43
        '
        'itemId
        '
        Me.itemId.Caption = "itemId"
        Me.itemId.FieldName = "itemId"
        Me.itemId.Name = "itemId"
        Me.itemId.Visible = True
        Me.itemId.VisibleIndex = 10
        Me.itemId.Width = 54
        '
        'upc
        '
        Me.upc.Caption = "upc"
        Me.upc.Name = "upc"
        Me.upc.Visible = True
        Me.upc.VisibleIndex = 12
        Me.upc.Width = 71
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "time"
        Me.GridColumn1.FieldName = "datetime"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 13
        Me.GridColumn1.Width = 76
        '
        'username
        '
        Me.username.Caption = "name"
        Me.username.FieldName = "username"
        Me.username.Name = "username"
        Me.username.Visible = True
        Me.username.VisibleIndex = 14
        Me.username.Width = 64
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'RepositoryItemImageEdit2
        '
        Me.RepositoryItemImageEdit2.AutoHeight = False
        Me.RepositoryItemImageEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit2.Name = "RepositoryItemImageEdit2"
        '
        'LayoutView2
        '
        Me.LayoutView2.GridControl = Me.GridControl2
        Me.LayoutView2.Name = "LayoutView2"
        Me.LayoutView2.TemplateCard = Me.LayoutViewCard2
        '
        'LayoutViewCard2
        '
        Me.LayoutViewCard2.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard2.Name = "layoutViewTemplateCard"
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView1.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn10})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "方式"
        Me.GridColumn3.FieldName = "typeCn"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 60
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Note/备注"
        Me.GridColumn10.FieldName = "note"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        Me.GridColumn10.Width = 150
        '
        'TabPane1
        '
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Location = New System.Drawing.Point(749, 193)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2})
        Me.TabPane1.RegularSize = New System.Drawing.Size(793, 182)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage2
        Me.TabPane1.Size = New System.Drawing.Size(793, 182)
        Me.TabPane1.TabIndex = 10
        Me.TabPane1.Text = "Scan Entry"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "TabNavigationPage1"
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(775, 136)
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "Scan Entry"
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl25)
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl24)
        Me.TabNavigationPage2.Controls.Add(Me.LabelControl23)
        Me.TabNavigationPage2.Controls.Add(Me.EntryQtyTxtEdit)
        Me.TabNavigationPage2.Controls.Add(Me.addandprint)
        Me.TabNavigationPage2.Controls.Add(Me.ScanSkuTxtEdit)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(775, 136)
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(585, 20)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(56, 14)
        Me.LabelControl25.TabIndex = 76
        Me.LabelControl25.Text = "Auto Print"
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(394, 64)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl24.TabIndex = 75
        Me.LabelControl24.Text = "QTY:"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(33, 64)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(53, 14)
        Me.LabelControl23.TabIndex = 59
        Me.LabelControl23.Text = "SKU/UPC:"
        '
        'EntryQtyTxtEdit
        '
        Me.EntryQtyTxtEdit.EditValue = "1"
        Me.EntryQtyTxtEdit.Location = New System.Drawing.Point(450, 54)
        Me.EntryQtyTxtEdit.Name = "EntryQtyTxtEdit"
        Me.EntryQtyTxtEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryQtyTxtEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Green
        Me.EntryQtyTxtEdit.Properties.Appearance.Options.UseFont = True
        Me.EntryQtyTxtEdit.Properties.Appearance.Options.UseForeColor = True
        Me.EntryQtyTxtEdit.Properties.Mask.BeepOnError = True
        Me.EntryQtyTxtEdit.Properties.Mask.EditMask = "d"
        Me.EntryQtyTxtEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.EntryQtyTxtEdit.Size = New System.Drawing.Size(69, 30)
        Me.EntryQtyTxtEdit.TabIndex = 74
        '
        'addandprint
        '
        Me.addandprint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addandprint.Location = New System.Drawing.Point(647, 15)
        Me.addandprint.Name = "addandprint"
        Me.addandprint.Properties.OffText = "Off"
        Me.addandprint.Properties.OnText = "On"
        Me.addandprint.Size = New System.Drawing.Size(134, 25)
        Me.addandprint.TabIndex = 73
        '
        'ScanSkuTxtEdit
        '
        Me.ScanSkuTxtEdit.Location = New System.Drawing.Point(96, 54)
        Me.ScanSkuTxtEdit.Name = "ScanSkuTxtEdit"
        Me.ScanSkuTxtEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanSkuTxtEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.ScanSkuTxtEdit.Properties.Appearance.Options.UseFont = True
        Me.ScanSkuTxtEdit.Properties.Appearance.Options.UseForeColor = True
        Me.ScanSkuTxtEdit.Size = New System.Drawing.Size(233, 30)
        Me.ScanSkuTxtEdit.TabIndex = 68
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(751, 727)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(72, 34)
        Me.SimpleButton1.TabIndex = 75
        Me.SimpleButton1.Text = "Select All"
        '
        'PrintBtn
        '
        Me.PrintBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintBtn.Image = CType(resources.GetObject("PrintBtn.Image"), System.Drawing.Image)
        Me.PrintBtn.Location = New System.Drawing.Point(1442, 728)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(99, 50)
        Me.PrintBtn.TabIndex = 76
        Me.PrintBtn.Text = "Print"
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.summaryTxt)
        Me.GroupControl4.Location = New System.Drawing.Point(917, 728)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(519, 53)
        Me.GroupControl4.TabIndex = 77
        Me.GroupControl4.Text = "GroupControl4"
        '
        'summaryTxt
        '
        Me.summaryTxt.Location = New System.Drawing.Point(62, 25)
        Me.summaryTxt.Name = "summaryTxt"
        Me.summaryTxt.Size = New System.Drawing.Size(81, 14)
        Me.summaryTxt.TabIndex = 0
        Me.summaryTxt.Text = "LabelControl27"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.StaPanel})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'StaPanel
        '
        Me.StaPanel.Controls.Add(Me.DockPanel1_Container)
        Me.StaPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Float
        Me.StaPanel.FloatLocation = New System.Drawing.Point(719, 317)
        Me.StaPanel.FloatSize = New System.Drawing.Size(603, 455)
        Me.StaPanel.ID = New System.Guid("ba1ab9ed-92dd-4084-8e95-cf0f0cc6ac63")
        Me.StaPanel.Location = New System.Drawing.Point(-32768, -32768)
        Me.StaPanel.Name = "StaPanel"
        Me.StaPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.StaPanel.SavedIndex = 0
        Me.StaPanel.Size = New System.Drawing.Size(603, 455)
        Me.StaPanel.Text = "stastics"
        Me.StaPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl6)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 24)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(595, 427)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.staDgv)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(595, 427)
        Me.GroupControl6.TabIndex = 10
        Me.GroupControl6.Text = "Date Entry"
        '
        'staDgv
        '
        Me.staDgv.AllowDrop = True
        Me.staDgv.ContextMenuStrip = Me.ContextMenuStrip1
        Me.staDgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.staDgv.Location = New System.Drawing.Point(2, 21)
        Me.staDgv.MainView = Me.GridView5
        Me.staDgv.Name = "staDgv"
        Me.staDgv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit5, Me.RepositoryItemCheckEdit6, Me.RepositoryItemImageEdit3, Me.RepositoryItemCheckEdit4})
        Me.staDgv.Size = New System.Drawing.Size(591, 404)
        Me.staDgv.TabIndex = 33
        Me.staDgv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5, Me.LayoutView3, Me.GridView7})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportExcelToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(148, 26)
        '
        'ExportExcelToolStripMenuItem
        '
        Me.ExportExcelToolStripMenuItem.Name = "ExportExcelToolStripMenuItem"
        Me.ExportExcelToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ExportExcelToolStripMenuItem.Text = "Export Excel"
        '
        'GridView5
        '
        Me.GridView5.ActiveFilterEnabled = False
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn19, Me.GridColumn20, Me.GridColumn23, Me.GridColumn24, Me.GridColumn26})
        Me.GridView5.DetailHeight = 600
        Me.GridView5.GridControl = Me.staDgv
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView5.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView5.OptionsBehavior.AllowSortAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView5.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView5.OptionsCustomization.AllowColumnMoving = False
        Me.GridView5.OptionsCustomization.AllowColumnResizing = False
        Me.GridView5.OptionsCustomization.AllowFilter = False
        Me.GridView5.OptionsCustomization.AllowGroup = False
        Me.GridView5.OptionsCustomization.AllowQuickHideColumns = False
        Me.GridView5.OptionsCustomization.AllowRowSizing = True
        Me.GridView5.OptionsCustomization.AllowSort = False
        Me.GridView5.OptionsCustomization.CustomizationFormSnapMode = DevExpress.Utils.Controls.SnapMode.[Default]
        Me.GridView5.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridView5.OptionsFilter.AllowFilterEditor = False
        Me.GridView5.OptionsSelection.CheckBoxSelectorColumnWidth = 80
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView5.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.RowHeight = 60
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.BackColor = System.Drawing.Color.Moccasin
        Me.GridColumn8.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn8.Caption = "qty"
        Me.GridColumn8.FieldName = "quantity"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 6
        Me.GridColumn8.Width = 39
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "img"
        Me.GridColumn9.FieldName = "img"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 41
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "sku"
        Me.GridColumn11.FieldName = "sku"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        Me.GridColumn11.Width = 50
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Product Name"
        Me.GridColumn12.FieldName = "ProductEnName"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 2
        Me.GridColumn12.Width = 126
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "size"
        Me.GridColumn13.FieldName = "size"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 4
        Me.GridColumn13.Width = 49
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "color"
        Me.GridColumn14.FieldName = "colorEN"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        Me.GridColumn14.Width = 67
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "model"
        Me.GridColumn19.FieldName = "model"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 5
        Me.GridColumn19.Width = 56
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "weight"
        Me.GridColumn20.FieldName = "weight"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 8
        Me.GridColumn20.Width = 51
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "itemId"
        Me.GridColumn23.FieldName = "itemId"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 7
        Me.GridColumn23.Width = 54
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "upc"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 9
        Me.GridColumn24.Width = 71
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "name"
        Me.GridColumn26.FieldName = "username"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 10
        Me.GridColumn26.Width = 64
        '
        'RepositoryItemCheckEdit5
        '
        Me.RepositoryItemCheckEdit5.AutoHeight = False
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        Me.RepositoryItemCheckEdit5.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'RepositoryItemCheckEdit6
        '
        Me.RepositoryItemCheckEdit6.AutoHeight = False
        Me.RepositoryItemCheckEdit6.Name = "RepositoryItemCheckEdit6"
        '
        'RepositoryItemImageEdit3
        '
        Me.RepositoryItemImageEdit3.AutoHeight = False
        Me.RepositoryItemImageEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit3.Name = "RepositoryItemImageEdit3"
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        '
        'LayoutView3
        '
        Me.LayoutView3.GridControl = Me.staDgv
        Me.LayoutView3.Name = "LayoutView3"
        Me.LayoutView3.TemplateCard = Me.LayoutViewCard3
        '
        'LayoutViewCard3
        '
        Me.LayoutViewCard3.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard3.Name = "layoutViewTemplateCard"
        '
        'GridView7
        '
        Me.GridView7.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView7.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.GridView7.AppearancePrint.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView7.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn27, Me.GridColumn28})
        Me.GridView7.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView7.GridControl = Me.staDgv
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsPrint.EnableAppearanceEvenRow = True
        Me.GridView7.OptionsPrint.EnableAppearanceOddRow = True
        Me.GridView7.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView7.OptionsView.ShowGroupPanel = False
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "方式"
        Me.GridColumn27.FieldName = "typeCn"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 0
        Me.GridColumn27.Width = 60
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Note/备注"
        Me.GridColumn28.FieldName = "note"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 1
        Me.GridColumn28.Width = 150
        '
        'statisticsBtn
        '
        Me.statisticsBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.statisticsBtn.Location = New System.Drawing.Point(829, 728)
        Me.statisticsBtn.Name = "statisticsBtn"
        Me.statisticsBtn.Size = New System.Drawing.Size(82, 34)
        Me.statisticsBtn.TabIndex = 34
        Me.statisticsBtn.Text = "stastics"
        '
        'BatchItemsEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1554, 781)
        Me.Controls.Add(Me.statisticsBtn)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.PrintBtn)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl5)
        Me.Text = "BatchItemsEntry"
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.poIdTxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchCreationby.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeachBatchNoteTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchEntryTypeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchBatchIdTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchWarehouseListLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TxtPageSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchListGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.Creationby.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntryTypeLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreationDateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchNoteTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarehouseListLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage2.ResumeLayout(False)
        Me.TabNavigationPage2.PerformLayout()
        CType(Me.EntryQtyTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.addandprint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScanSkuTxtEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StaPanel.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.staDgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

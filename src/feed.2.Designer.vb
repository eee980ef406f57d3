Partial Class feed
    Inherits System.Windows.Forms.Form

    Friend WithEvents VariationPnl As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents desPnl As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents Label21 As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents viewGc As DevExpress.XtraBars.Ribbon.GalleryControl
    Friend WithEvents GalleryControlClient2 As DevExpress.XtraBars.Ribbon.GalleryControlClient
    Friend WithEvents submitWalmartBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents getTxtBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents msrpPriceTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label22 As Windows.Forms.Label
    Friend WithEvents skuPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SkuInfo1 As skuInfo
    Friend WithEvents assignBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents newPb As Windows.Forms.PictureBox
    Friend WithEvents upcCreationDateTimeTxt As Windows.Forms.Label
    Friend WithEvents deleteBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents addPhotoBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFileDialog1 As Windows.Forms.OpenFileDialog
    Friend WithEvents addLinkImgBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents imgUploadBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents breakBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents refreshBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents trimEnterBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressPanel1 As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents ContextMenuStrip1 As Windows.Forms.ContextMenuStrip
    Friend WithEvents MarkThisAsPrimaryVariantToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteLINEToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsssignImagesToThisVariantToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents variantGc As DevExpress.XtraBars.Ribbon.GalleryControl
    Friend WithEvents GalleryControlClient3 As DevExpress.XtraBars.Ribbon.GalleryControlClient
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label23 As Windows.Forms.Label
    Friend WithEvents mainImg As Windows.Forms.PictureBox
    Friend WithEvents itemPicturesGallery As DevExpress.XtraBars.Ribbon.GalleryControl
    Friend WithEvents GalleryControlClient1 As DevExpress.XtraBars.Ribbon.GalleryControlClient
    Friend WithEvents assignToSbtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents assignUpcBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents giBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents variantGroupIdTxt As Windows.Forms.TextBox
    Friend WithEvents swatchBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents assignToAllBtn As DevExpress.XtraEditors.SimpleButton

End Class

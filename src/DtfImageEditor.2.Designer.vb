<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DtfImageEditor
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents DtfDesigner1 As dtfDesigner
    Friend WithEvents GalleryControl1 As DevExpress.XtraBars.Ribbon.GalleryControl
    Friend WithEvents GalleryControlClient1 As DevExpress.XtraBars.Ribbon.GalleryControlClient
    Friend WithEvents loadImgBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pathTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents clearBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents addToPriceList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As Label
    Friend WithEvents widthTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As Label
    Friend WithEvents hTxtLb As Label
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents qtyTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents customerInfoTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents searchCustomerBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents customerInfoPnl As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents customInfoDgv As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents openFolderBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents customerFilepathTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents reloadBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveAllDesignBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveFormulaBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents generateImgBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents maxWidthTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents valrodexLogoShowCb As CheckBox
    Friend WithEvents openFormula As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label6 As Label
    Friend WithEvents deleteBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label8 As Label
    Friend WithEvents idtxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As Label
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents recalculateBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents printFileNameCb As CheckBox
    Friend WithEvents onSingleDeisgnCb As CheckBox
    Friend WithEvents soldDTFBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label9 As Label
End Class

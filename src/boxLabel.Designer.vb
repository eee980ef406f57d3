Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting.BarCode
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class boxLabel
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim code128Generator1 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.noteTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.pictureImg = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.sizelTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.colorTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.skuCodeTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.barCodeTxt = New DevExpress.XtraReports.UI.XRBarCode()
        Me.NameTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.itemLocation = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.itemLocation, Me.noteTxt, Me.pictureImg, Me.sizelTxt, Me.colorTxt, Me.skuCodeTxt, Me.barCodeTxt, Me.NameTxt})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 1000.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'noteTxt
        '
        Me.noteTxt.AutoWidth = True
        Me.noteTxt.CanGrow = False
        Me.noteTxt.Dpi = 254.0!
        Me.noteTxt.Font = New System.Drawing.Font("Times New Roman", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noteTxt.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 860.4916!)
        Me.noteTxt.Multiline = True
        Me.noteTxt.Name = "noteTxt"
        Me.noteTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.noteTxt.SizeF = New System.Drawing.SizeF(1500.0!, 139.5086!)
        Me.noteTxt.StylePriority.UseFont = False
        Me.noteTxt.StylePriority.UseTextAlignment = False
        Me.noteTxt.Text = "Note"
        Me.noteTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'pictureImg
        '
        Me.pictureImg.Dpi = 254.0!
        Me.pictureImg.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.883729E-05!)
        Me.pictureImg.Name = "pictureImg"
        Me.pictureImg.SizeF = New System.Drawing.SizeF(317.9791!, 270.3541!)
        Me.pictureImg.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'sizelTxt
        '
        Me.sizelTxt.BackColor = System.Drawing.Color.Black
        Me.sizelTxt.BorderColor = System.Drawing.Color.White
        Me.sizelTxt.CanGrow = False
        Me.sizelTxt.Dpi = 254.0!
        Me.sizelTxt.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sizelTxt.ForeColor = System.Drawing.Color.White
        Me.sizelTxt.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 270.3541!)
        Me.sizelTxt.Multiline = True
        Me.sizelTxt.Name = "sizelTxt"
        Me.sizelTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.sizelTxt.SizeF = New System.Drawing.SizeF(692.8779!, 188.0659!)
        Me.sizelTxt.StylePriority.UseBackColor = False
        Me.sizelTxt.StylePriority.UseBorderColor = False
        Me.sizelTxt.StylePriority.UseFont = False
        Me.sizelTxt.StylePriority.UseForeColor = False
        Me.sizelTxt.StylePriority.UseTextAlignment = False
        Me.sizelTxt.Text = "XXL"
        Me.sizelTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'colorTxt
        '
        Me.colorTxt.BackColor = System.Drawing.Color.Black
        Me.colorTxt.CanGrow = False
        Me.colorTxt.Dpi = 254.0!
        Me.colorTxt.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colorTxt.ForeColor = System.Drawing.Color.White
        Me.colorTxt.LocationFloat = New DevExpress.Utils.PointFloat(711.7298!, 270.3543!)
        Me.colorTxt.Multiline = True
        Me.colorTxt.Name = "colorTxt"
        Me.colorTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.colorTxt.SizeF = New System.Drawing.SizeF(745.0703!, 188.0658!)
        Me.colorTxt.StylePriority.UseBackColor = False
        Me.colorTxt.StylePriority.UseFont = False
        Me.colorTxt.StylePriority.UseForeColor = False
        Me.colorTxt.StylePriority.UseTextAlignment = False
        Me.colorTxt.Text = "Red----"
        Me.colorTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'skuCodeTxt
        '
        Me.skuCodeTxt.CanGrow = False
        Me.skuCodeTxt.Dpi = 254.0!
        Me.skuCodeTxt.Font = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.skuCodeTxt.LocationFloat = New DevExpress.Utils.PointFloat(173.1124!, 673.4553!)
        Me.skuCodeTxt.Multiline = True
        Me.skuCodeTxt.Name = "skuCodeTxt"
        Me.skuCodeTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.skuCodeTxt.SizeF = New System.Drawing.SizeF(1128.339!, 95.40802!)
        Me.skuCodeTxt.StylePriority.UseFont = False
        Me.skuCodeTxt.StylePriority.UseTextAlignment = False
        Me.skuCodeTxt.Text = "1035_1"
        Me.skuCodeTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'barCodeTxt
        '
        Me.barCodeTxt.Alignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.barCodeTxt.Dpi = 254.0!
        Me.barCodeTxt.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barCodeTxt.LocationFloat = New DevExpress.Utils.PointFloat(25.00001!, 458.42!)
        Me.barCodeTxt.Module = 10.0!
        Me.barCodeTxt.Name = "barCodeTxt"
        Me.barCodeTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 0, 0, 254.0!)
        Me.barCodeTxt.ShowText = False
        Me.barCodeTxt.SizeF = New System.Drawing.SizeF(1431.8!, 215.0353!)
        Me.barCodeTxt.StylePriority.UseFont = False
        Me.barCodeTxt.Symbology = code128Generator1
        Me.barCodeTxt.Text = "1035_12"
        '
        'NameTxt
        '
        Me.NameTxt.CanGrow = False
        Me.NameTxt.CanShrink = True
        Me.NameTxt.Dpi = 254.0!
        Me.NameTxt.Font = New System.Drawing.Font("Times New Roman", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameTxt.LocationFloat = New DevExpress.Utils.PointFloat(317.9791!, 0.0!)
        Me.NameTxt.Multiline = True
        Me.NameTxt.Name = "NameTxt"
        Me.NameTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.NameTxt.SizeF = New System.Drawing.SizeF(1138.821!, 270.3541!)
        Me.NameTxt.StylePriority.UseFont = False
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'itemLocation
        '
        Me.itemLocation.CanGrow = False
        Me.itemLocation.Dpi = 254.0!
        Me.itemLocation.Font = New System.Drawing.Font("Times New Roman", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.itemLocation.LocationFloat = New DevExpress.Utils.PointFloat(173.1124!, 768.8633!)
        Me.itemLocation.Multiline = True
        Me.itemLocation.Name = "itemLocation"
        Me.itemLocation.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.itemLocation.SizeF = New System.Drawing.SizeF(1128.339!, 91.62823!)
        Me.itemLocation.StylePriority.UseFont = False
        Me.itemLocation.StylePriority.UseTextAlignment = False
        Me.itemLocation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'boxLabel
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Dpi = 254.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 1000
        Me.PageWidth = 1500
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "16.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents pictureImg As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents sizelTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents colorTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents skuCodeTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents barCodeTxt As XRBarCode
    Friend WithEvents NameTxt As XRLabel
    Friend WithEvents noteTxt As XRLabel
    Friend WithEvents itemLocation As XRLabel
End Class

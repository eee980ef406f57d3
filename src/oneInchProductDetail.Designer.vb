<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class oneInchProductDetail
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.pictureImg = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.skuCodeTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.productNameTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.ColorTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.qtyTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.orderNumTxt = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.orderNumTxt, Me.XrLabel1, Me.qtyTxt, Me.ColorTxt, Me.productNameTxt, Me.skuCodeTxt, Me.pictureImg})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 250.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        'pictureImg
        '
        Me.pictureImg.Dpi = 254.0!
        Me.pictureImg.LocationFloat = New DevExpress.Utils.PointFloat(1.062427E-05!, 13.85965!)
        Me.pictureImg.Name = "pictureImg"
        Me.pictureImg.SizeF = New System.Drawing.SizeF(150.0!, 150.0!)
        Me.pictureImg.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'skuCodeTxt
        '
        Me.skuCodeTxt.CanGrow = False
        Me.skuCodeTxt.Dpi = 254.0!
        Me.skuCodeTxt.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.skuCodeTxt.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 175.0!)
        Me.skuCodeTxt.Multiline = True
        Me.skuCodeTxt.Name = "skuCodeTxt"
        Me.skuCodeTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.skuCodeTxt.SizeF = New System.Drawing.SizeF(150.0!, 54.14555!)
        Me.skuCodeTxt.StylePriority.UseFont = False
        Me.skuCodeTxt.StylePriority.UseTextAlignment = False
        Me.skuCodeTxt.Text = "1035_1"
        Me.skuCodeTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'productNameTxt
        '
        Me.productNameTxt.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.productNameTxt.CanGrow = False
        Me.productNameTxt.Dpi = 254.0!
        Me.productNameTxt.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.productNameTxt.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 13.85965!)
        Me.productNameTxt.Multiline = True
        Me.productNameTxt.Name = "productNameTxt"
        Me.productNameTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.productNameTxt.SizeF = New System.Drawing.SizeF(332.0!, 106.0758!)
        Me.productNameTxt.StylePriority.UseBorders = False
        Me.productNameTxt.StylePriority.UseFont = False
        Me.productNameTxt.StylePriority.UseTextAlignment = False
        Me.productNameTxt.Text = "item Title"
        Me.productNameTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ColorTxt
        '
        Me.ColorTxt.CanGrow = False
        Me.ColorTxt.Dpi = 254.0!
        Me.ColorTxt.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColorTxt.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 119.9355!)
        Me.ColorTxt.Multiline = True
        Me.ColorTxt.Name = "ColorTxt"
        Me.ColorTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ColorTxt.SizeF = New System.Drawing.SizeF(332.0!, 55.06454!)
        Me.ColorTxt.StylePriority.UseFont = False
        Me.ColorTxt.StylePriority.UseTextAlignment = False
        Me.ColorTxt.Text = "BLACK  S "
        Me.ColorTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'qtyTxt
        '
        Me.qtyTxt.CanGrow = False
        Me.qtyTxt.Dpi = 254.0!
        Me.qtyTxt.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtyTxt.LocationFloat = New DevExpress.Utils.PointFloat(231.0691!, 175.0!)
        Me.qtyTxt.Multiline = True
        Me.qtyTxt.Name = "qtyTxt"
        Me.qtyTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.qtyTxt.SizeF = New System.Drawing.SizeF(88.03181!, 54.14554!)
        Me.qtyTxt.StylePriority.UseFont = False
        Me.qtyTxt.StylePriority.UseTextAlignment = False
        Me.qtyTxt.Text = "0"
        Me.qtyTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 175.919!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(81.06902!, 55.06454!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Qty:"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'orderNumTxt
        '
        Me.orderNumTxt.CanGrow = False
        Me.orderNumTxt.Dpi = 254.0!
        Me.orderNumTxt.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orderNumTxt.LocationFloat = New DevExpress.Utils.PointFloat(336.1778!, 175.919!)
        Me.orderNumTxt.Multiline = True
        Me.orderNumTxt.Name = "orderNumTxt"
        Me.orderNumTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.orderNumTxt.SizeF = New System.Drawing.SizeF(145.8222!, 55.06454!)
        Me.orderNumTxt.StylePriority.UseFont = False
        Me.orderNumTxt.StylePriority.UseTextAlignment = False
        Me.orderNumTxt.TextAlignment = CType(8096, DevExpress.XtraPrinting.TextAlignment)
        '
        'oneInchProductDetail
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(8, 10, 0, 0)
        Me.PageHeight = 250
        Me.PageWidth = 500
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
    Friend WithEvents qtyTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ColorTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents productNameTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents skuCodeTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents orderNumTxt As DevExpress.XtraReports.UI.XRLabel
End Class

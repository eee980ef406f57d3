''' <summary>
''' Designer-built DevExpress report for a custom 1000 by 1800 page in tenths of a millimetre (100
''' by 180 mm) with no margins. The 1100-high header holds two address labels rotated 270 degrees
''' and two zoomed picture boxes. The detail band repeats a one-row, four-cell table for each
''' record, and the footer holds one label.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class largeFlatEnvelope
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, and only if the
        ' designer created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.printTitle = New DevExpress.XtraReports.UI.XRTableCell()
        Me.printColors = New DevExpress.XtraReports.UI.XRTableCell()
        Me.printSku = New DevExpress.XtraReports.UI.XRTableCell()
        Me.printQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.SenderInfoTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReceiveInfoTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.imbPic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.stampsImg = New DevExpress.XtraReports.UI.XRPictureBox()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 80.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable1.BorderWidth = 0.5!
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(980.0!, 80.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseBorderWidth = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.printTitle, Me.printColors, Me.printSku, Me.printQty})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'printTitle
        '
        Me.printTitle.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.printTitle.CanShrink = True
        Me.printTitle.Dpi = 254.0!
        Me.printTitle.Multiline = True
        Me.printTitle.Name = "printTitle"
        Me.printTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.printTitle.StylePriority.UseBorders = False
        Me.printTitle.StylePriority.UsePadding = False
        Me.printTitle.StylePriority.UseTextAlignment = False
        Me.printTitle.Text = "printTitle"
        Me.printTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.printTitle.Weight = 1.1146792291361147R
        '
        'printColors
        '
        Me.printColors.CanShrink = True
        Me.printColors.Dpi = 254.0!
        Me.printColors.Multiline = True
        Me.printColors.Name = "printColors"
        Me.printColors.StylePriority.UseTextAlignment = False
        Me.printColors.Text = "printColors"
        Me.printColors.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.printColors.Weight = 0.60076676319385706R
        '
        'printSku
        '
        Me.printSku.CanShrink = True
        Me.printSku.Dpi = 254.0!
        Me.printSku.Name = "printSku"
        Me.printSku.StylePriority.UseTextAlignment = False
        Me.printSku.Text = "printSku"
        Me.printSku.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.printSku.Weight = 0.58683457458797327R
        '
        'printQty
        '
        Me.printQty.CanShrink = True
        Me.printQty.Dpi = 254.0!
        Me.printQty.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.printQty.Name = "printQty"
        Me.printQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 254.0!)
        Me.printQty.StylePriority.UseFont = False
        Me.printQty.StylePriority.UsePadding = False
        Me.printQty.StylePriority.UseTextAlignment = False
        XrSummary1.IgnoreNullValues = True
        Me.printQty.Summary = XrSummary1
        Me.printQty.Text = "printQty"
        Me.printQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.printQty.Weight = 0.47654765347160153R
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
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 130.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(9.999995!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(980.0!, 130.0!)
        Me.XrLabel1.Text = "XrLabel1"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.SenderInfoTxt, Me.ReceiveInfoTxt, Me.imbPic, Me.stampsImg})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 1100.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'SenderInfoTxt
        '
        Me.SenderInfoTxt.Angle = 270.0!
        Me.SenderInfoTxt.Dpi = 254.0!
        Me.SenderInfoTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderInfoTxt.LocationFloat = New DevExpress.Utils.PointFloat(743.3543!, 38.22918!)
        Me.SenderInfoTxt.Multiline = True
        Me.SenderInfoTxt.Name = "SenderInfoTxt"
        Me.SenderInfoTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.SenderInfoTxt.SizeF = New System.Drawing.SizeF(214.3124!, 387.5624!)
        Me.SenderInfoTxt.StylePriority.UseFont = False
        '
        'ReceiveInfoTxt
        '
        Me.ReceiveInfoTxt.Angle = 270.0!
        Me.ReceiveInfoTxt.Dpi = 254.0!
        Me.ReceiveInfoTxt.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiveInfoTxt.LocationFloat = New DevExpress.Utils.PointFloat(209.0208!, 161.1457!)
        Me.ReceiveInfoTxt.Multiline = True
        Me.ReceiveInfoTxt.Name = "ReceiveInfoTxt"
        Me.ReceiveInfoTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ReceiveInfoTxt.SizeF = New System.Drawing.SizeF(293.6873!, 871.7501!)
        Me.ReceiveInfoTxt.StylePriority.UseFont = False
        '
        'imbPic
        '
        Me.imbPic.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.imbPic.BorderWidth = 0.0!
        Me.imbPic.Dpi = 254.0!
        Me.imbPic.ImageAlignment = DevExpress.XtraPrinting.ImageAlignment.MiddleCenter
        Me.imbPic.LocationFloat = New DevExpress.Utils.PointFloat(81.89584!, 235.0!)
        Me.imbPic.Name = "imbPic"
        Me.imbPic.SizeF = New System.Drawing.SizeF(75.0!, 700.0!)
        Me.imbPic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.imbPic.StylePriority.UseBorders = False
        Me.imbPic.StylePriority.UseBorderWidth = False
        '
        'stampsImg
        '
        Me.stampsImg.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.stampsImg.BorderWidth = 0.0!
        Me.stampsImg.Dpi = 254.0!
        Me.stampsImg.ImageAlignment = DevExpress.XtraPrinting.ImageAlignment.MiddleCenter
        Me.stampsImg.LocationFloat = New DevExpress.Utils.PointFloat(709.9999!, 745.0001!)
        Me.stampsImg.Name = "stampsImg"
        Me.stampsImg.SizeF = New System.Drawing.SizeF(245.0!, 300.0!)
        Me.stampsImg.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.stampsImg.StylePriority.UseBorders = False
        Me.stampsImg.StylePriority.UseBorderWidth = False
        '
        'largeFlatEnvelope
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportFooter, Me.ReportHeader})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 1800
        Me.PageWidth = 1000
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "16.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents printTitle As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents printColors As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents printSku As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' This cell carries a summary that skips null values.
    ''' </summary>
    Friend WithEvents printQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReceiveInfoTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents imbPic As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents stampsImg As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents SenderInfoTxt As DevExpress.XtraReports.UI.XRLabel
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class expLabel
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

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim EAN128Generator1 As DevExpress.XtraPrinting.BarCode.EAN128Generator = New DevExpress.XtraPrinting.BarCode.EAN128Generator()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.printTitle = New DevExpress.XtraReports.UI.XRTableCell()
        Me.printColors = New DevExpress.XtraReports.UI.XRTableCell()
        Me.printSku = New DevExpress.XtraReports.UI.XRTableCell()
        Me.printQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.BottomTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.trackNumTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.receiverAreaTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.receiverAddrTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.senderAddrTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.receiverInfo = New DevExpress.XtraReports.Parameters.Parameter()
        Me.LayoutConverter1 = New DevExpress.XtraLayout.Converter.LayoutConverter(Me.components)
        Me.senderInfo = New DevExpress.XtraReports.Parameters.Parameter()
        Me.reveiverArea = New DevExpress.XtraReports.Parameters.Parameter()
        Me.trackingNumber = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 65.00007!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable1.BorderWidth = 0.5!
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(25.00004!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(970.0!, 65.00007!)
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
        Me.printTitle.Weight = 1.0585411996301568R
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
        Me.printColors.Weight = 0.60076676319385713R
        '
        'printSku
        '
        Me.printSku.CanShrink = True
        Me.printSku.Dpi = 254.0!
        Me.printSku.Name = "printSku"
        Me.printSku.StylePriority.UseTextAlignment = False
        Me.printSku.Text = "printSku"
        Me.printSku.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.printSku.Weight = 0.58683457458797326R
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
        XrSummary1.Func = CType(15, DevExpress.XtraReports.UI.SummaryFunc)
        XrSummary1.IgnoreNullValues = True
        Me.printQty.Summary = XrSummary1
        Me.printQty.Text = "printQty"
        Me.printQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.printQty.Weight = 0.47654765347160149R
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
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.BottomTxt})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 80.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'BottomTxt
        '
        Me.BottomTxt.Dpi = 254.0!
        Me.BottomTxt.LocationFloat = New DevExpress.Utils.PointFloat(15.00005!, 0.0!)
        Me.BottomTxt.Name = "BottomTxt"
        Me.BottomTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.BottomTxt.SizeF = New System.Drawing.SizeF(980.0!, 80.0!)
        Me.BottomTxt.Text = "BottomTxt"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrLine1, Me.trackNumTxt, Me.XrLabel5, Me.XrBarCode1, Me.receiverAreaTxt, Me.receiverAddrTxt, Me.senderAddrTxt})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 1050.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine2
        '
        Me.XrLine2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLine2.BorderWidth = 5.0!
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LineWidth = 15
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 965.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(995.0!, 35.0!)
        Me.XrLine2.StylePriority.UseBorderDashStyle = False
        Me.XrLine2.StylePriority.UseBorderWidth = False
        '
        'XrLine1
        '
        Me.XrLine1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLine1.BorderWidth = 5.0!
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineWidth = 15
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(4.999997!, 548.3631!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(995.0!, 34.39575!)
        Me.XrLine1.StylePriority.UseBorderDashStyle = False
        Me.XrLine1.StylePriority.UseBorderWidth = False
        '
        'trackNumTxt
        '
        Me.trackNumTxt.Dpi = 254.0!
        Me.trackNumTxt.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trackNumTxt.LocationFloat = New DevExpress.Utils.PointFloat(50.00018!, 905.3199!)
        Me.trackNumTxt.Name = "trackNumTxt"
        Me.trackNumTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.trackNumTxt.SizeF = New System.Drawing.SizeF(900.0!, 58.42!)
        Me.trackNumTxt.StylePriority.UseFont = False
        Me.trackNumTxt.StylePriority.UseTextAlignment = False
        Me.trackNumTxt.Text = "trackNumTxt"
        Me.trackNumTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(50.00018!, 582.7589!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(900.0001!, 67.67834!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "USPS TRACKING #"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrBarCode1
        '
        Me.XrBarCode1.AutoModule = True
        Me.XrBarCode1.Dpi = 254.0!
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(50.00018!, 650.4372!)
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.Padding = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 0, 0, 254.0!)
        Me.XrBarCode1.ShowText = False
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(900.0!, 240.0!)
        EAN128Generator1.CharacterSet = DevExpress.XtraPrinting.BarCode.Code128Charset.CharsetA
        Me.XrBarCode1.Symbology = EAN128Generator1
        '
        'receiverAreaTxt
        '
        Me.receiverAreaTxt.Dpi = 254.0!
        Me.receiverAreaTxt.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.receiverAreaTxt.LocationFloat = New DevExpress.Utils.PointFloat(50.00018!, 456.5395!)
        Me.receiverAreaTxt.Name = "receiverAreaTxt"
        Me.receiverAreaTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.receiverAreaTxt.SizeF = New System.Drawing.SizeF(924.9998!, 91.82367!)
        Me.receiverAreaTxt.StylePriority.UseFont = False
        '
        'receiverAddrTxt
        '
        Me.receiverAddrTxt.Dpi = 254.0!
        Me.receiverAddrTxt.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.receiverAddrTxt.LocationFloat = New DevExpress.Utils.PointFloat(50.00018!, 278.7262!)
        Me.receiverAddrTxt.Multiline = True
        Me.receiverAddrTxt.Name = "receiverAddrTxt"
        Me.receiverAddrTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.receiverAddrTxt.SizeF = New System.Drawing.SizeF(924.9998!, 177.8132!)
        Me.receiverAddrTxt.StylePriority.UseFont = False
        Me.receiverAddrTxt.Text = "XrLabel4"
        '
        'senderAddrTxt
        '
        Me.senderAddrTxt.Dpi = 254.0!
        Me.senderAddrTxt.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.senderAddrTxt.LocationFloat = New DevExpress.Utils.PointFloat(72.62525!, 25.00001!)
        Me.senderAddrTxt.Multiline = True
        Me.senderAddrTxt.Name = "senderAddrTxt"
        Me.senderAddrTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.senderAddrTxt.SizeF = New System.Drawing.SizeF(890.6041!, 140.4408!)
        Me.senderAddrTxt.StylePriority.UseFont = False
        Me.senderAddrTxt.Text = "senderAddress"
        '
        'receiverInfo
        '
        Me.receiverInfo.Description = "Parameter1"
        Me.receiverInfo.Name = "receiverInfo"
        '
        'senderInfo
        '
        Me.senderInfo.Description = "Parameter1"
        Me.senderInfo.Name = "senderInfo"
        Me.senderInfo.Type = GetType(Integer)
        Me.senderInfo.ValueInfo = "0"
        '
        'reveiverArea
        '
        Me.reveiverArea.Description = "Parameter1"
        Me.reveiverArea.Name = "reveiverArea"
        Me.reveiverArea.Type = GetType(Integer)
        Me.reveiverArea.ValueInfo = "0"
        '
        'trackingNumber
        '
        Me.trackingNumber.Description = "Parameter1"
        Me.trackingNumber.Name = "trackingNumber"
        Me.trackingNumber.Type = GetType(Integer)
        Me.trackingNumber.ValueInfo = "0"
        '
        'expLabel
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageFooter, Me.ReportHeader})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 1750
        Me.PageWidth = 1000
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.receiverInfo, Me.senderInfo, Me.reveiverArea, Me.trackingNumber})
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.RequestParameters = False
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "16.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents BottomTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents printTitle As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents printColors As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents printSku As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents printQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents trackNumTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents trackingNumber As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents receiverAreaTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents reveiverArea As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents receiverAddrTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents receiverInfo As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents senderAddrTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LayoutConverter1 As DevExpress.XtraLayout.Converter.LayoutConverter
    Friend WithEvents senderInfo As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
End Class

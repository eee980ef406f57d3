<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class receipt
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim code128Generator2 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.skuCol = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.dateTimeTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.receiptKeeperTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.itemCountTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.saleTaxTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.subPriceTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.savePriceTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TotalPriceTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport1 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cardRefNum = New DevExpress.XtraReports.UI.XRLabel()
        Me.chargeIdTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.cardInfoTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CardChargeAmt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 65.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(121.9537!, 64.99998!)
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.skuCol})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'skuCol
        '
        Me.skuCol.Dpi = 254.0!
        Me.skuCol.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.skuCol.Multiline = True
        Me.skuCol.Name = "skuCol"
        Me.skuCol.StylePriority.UseFont = False
        Me.skuCol.Weight = 1.0571234487895966R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 44.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 41.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("SansSerif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0001153492!, 0.0!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(549.9998!, 50.56267!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "SHOP.EXAMPLE ---RECEIPT"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.dateTimeTxt, Me.XrLabel2, Me.XrLabel1})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 220.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("SansSerif", 8.25!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0001153492!, 166.3907!)
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(550.9998!, 41.83853!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "................................................................"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'dateTimeTxt
        '
        Me.dateTimeTxt.Dpi = 254.0!
        Me.dateTimeTxt.Font = New System.Drawing.Font("SansSerif", 8.25!)
        Me.dateTimeTxt.LocationFloat = New DevExpress.Utils.PointFloat(0.0001153492!, 126.135!)
        Me.dateTimeTxt.Multiline = True
        Me.dateTimeTxt.Name = "dateTimeTxt"
        Me.dateTimeTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.dateTimeTxt.SizeF = New System.Drawing.SizeF(550.9998!, 40.25569!)
        Me.dateTimeTxt.StylePriority.UseFont = False
        Me.dateTimeTxt.StylePriority.UseTextAlignment = False
        Me.dateTimeTxt.Text = "DATE TIME"
        Me.dateTimeTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("SansSerif", 8.25!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0001153492!, 50.56268!)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(550.9998!, 75.5723!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "100 Sample Ave," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sampletown,ST 00000"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.receiptKeeperTxt, Me.XrLabel10, Me.XrBarCode1})
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 315.4686!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'receiptKeeperTxt
        '
        Me.receiptKeeperTxt.Dpi = 254.0!
        Me.receiptKeeperTxt.Font = New System.Drawing.Font("SansSerif", 8.25!)
        Me.receiptKeeperTxt.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 274.7733!)
        Me.receiptKeeperTxt.Multiline = True
        Me.receiptKeeperTxt.Name = "receiptKeeperTxt"
        Me.receiptKeeperTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.receiptKeeperTxt.SizeF = New System.Drawing.SizeF(549.9999!, 40.69531!)
        Me.receiptKeeperTxt.StylePriority.UseFont = False
        Me.receiptKeeperTxt.StylePriority.UseTextAlignment = False
        Me.receiptKeeperTxt.Text = "***   CUSTOMER COPY   ***"
        Me.receiptKeeperTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("SansSerif", 8.25!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 11.83662!)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(549.9999!, 75.5723!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "All Sales Are Final." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Thanks for shopping with us" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'itemCountTxt
        '
        Me.itemCountTxt.Dpi = 254.0!
        Me.itemCountTxt.Font = New System.Drawing.Font("SansSerif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.itemCountTxt.LocationFloat = New DevExpress.Utils.PointFloat(0.0002441406!, 54.27504!)
        Me.itemCountTxt.Multiline = True
        Me.itemCountTxt.Name = "itemCountTxt"
        Me.itemCountTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.itemCountTxt.SizeF = New System.Drawing.SizeF(550.9998!, 50.56267!)
        Me.itemCountTxt.StylePriority.UseFont = False
        Me.itemCountTxt.StylePriority.UseTextAlignment = False
        Me.itemCountTxt.Text = "# ITEMS SOLD"
        Me.itemCountTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("SansSerif", 8.25!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1.000342!, 0.0!)
        Me.XrLabel8.Multiline = True
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(549.9997!, 41.83853!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "................................................................"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("SansSerif", 8.5!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(24.99987!, 185.5981!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(309.5775!, 40.38019!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Sales Tax(7.75%):"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'saleTaxTxt
        '
        Me.saleTaxTxt.Dpi = 254.0!
        Me.saleTaxTxt.LocationFloat = New DevExpress.Utils.PointFloat(334.5776!, 185.5981!)
        Me.saleTaxTxt.Name = "saleTaxTxt"
        Me.saleTaxTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.saleTaxTxt.SizeF = New System.Drawing.SizeF(190.4222!, 40.38019!)
        Me.saleTaxTxt.StylePriority.UseTextAlignment = False
        Me.saleTaxTxt.Text = "$"
        Me.saleTaxTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'subPriceTxt
        '
        Me.subPriceTxt.Dpi = 254.0!
        Me.subPriceTxt.LocationFloat = New DevExpress.Utils.PointFloat(334.5777!, 104.8377!)
        Me.subPriceTxt.Name = "subPriceTxt"
        Me.subPriceTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.subPriceTxt.SizeF = New System.Drawing.SizeF(190.4221!, 40.3802!)
        Me.subPriceTxt.StylePriority.UseTextAlignment = False
        Me.subPriceTxt.Text = "$"
        Me.subPriceTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("SansSerif", 8.5!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 104.8377!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(309.5775!, 40.3802!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Subtotal:"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'savePriceTxt
        '
        Me.savePriceTxt.Dpi = 254.0!
        Me.savePriceTxt.LocationFloat = New DevExpress.Utils.PointFloat(334.5776!, 145.2179!)
        Me.savePriceTxt.Name = "savePriceTxt"
        Me.savePriceTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.savePriceTxt.SizeF = New System.Drawing.SizeF(190.4222!, 40.3802!)
        Me.savePriceTxt.StylePriority.UseTextAlignment = False
        Me.savePriceTxt.Text = "$"
        Me.savePriceTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("SansSerif", 8.5!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(24.99992!, 145.2179!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(309.5775!, 40.3802!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "You Save:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TotalPriceTxt
        '
        Me.TotalPriceTxt.BackColor = System.Drawing.Color.Black
        Me.TotalPriceTxt.Dpi = 254.0!
        Me.TotalPriceTxt.ForeColor = System.Drawing.Color.White
        Me.TotalPriceTxt.LocationFloat = New DevExpress.Utils.PointFloat(334.5777!, 225.9783!)
        Me.TotalPriceTxt.Name = "TotalPriceTxt"
        Me.TotalPriceTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.TotalPriceTxt.SizeF = New System.Drawing.SizeF(190.4221!, 40.38022!)
        Me.TotalPriceTxt.StylePriority.UseBackColor = False
        Me.TotalPriceTxt.StylePriority.UseForeColor = False
        Me.TotalPriceTxt.StylePriority.UseTextAlignment = False
        Me.TotalPriceTxt.Text = "$"
        Me.TotalPriceTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("SansSerif", 8.5!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 225.9783!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(309.5775!, 40.38022!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Total:"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrBarCode1
        '
        Me.XrBarCode1.AutoModule = True
        Me.XrBarCode1.Dpi = 254.0!
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 110.357!)
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.Padding = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 0, 0, 254.0!)
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(550.0!, 149.7944!)
        Me.XrBarCode1.StylePriority.UseTextAlignment = False
        Me.XrBarCode1.Symbology = code128Generator2
        Me.XrBarCode1.Text = "100351"
        Me.XrBarCode1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.DetailReport1})
        Me.DetailReport.Dpi = 254.0!
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.itemCountTxt, Me.XrLabel4, Me.XrLabel3, Me.saleTaxTxt, Me.subPriceTxt, Me.XrLabel5, Me.savePriceTxt, Me.XrLabel6, Me.TotalPriceTxt, Me.XrLabel8})
        Me.Detail1.Dpi = 254.0!
        Me.Detail1.HeightF = 285.847!
        Me.Detail1.Name = "Detail1"
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2})
        Me.DetailReport1.Dpi = 254.0!
        Me.DetailReport1.Level = 0
        Me.DetailReport1.Name = "DetailReport1"
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.CardChargeAmt, Me.XrLabel13, Me.XrLabel15, Me.XrLabel14, Me.XrLabel11, Me.chargeIdTxt, Me.cardRefNum, Me.XrLabel12, Me.cardInfoTxt})
        Me.Detail2.Dpi = 254.0!
        Me.Detail2.HeightF = 283.3612!
        Me.Detail2.Name = "Detail2"
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("SansSerif", 8.5!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(3.000569!, 80.76039!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(148.7388!, 40.3802!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Charge Id:"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("SansSerif", 8.5!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(3.000569!, 40.3802!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(148.7389!, 40.3802!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Ref#:"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cardRefNum
        '
        Me.cardRefNum.Dpi = 254.0!
        Me.cardRefNum.LocationFloat = New DevExpress.Utils.PointFloat(151.7394!, 40.3802!)
        Me.cardRefNum.Name = "cardRefNum"
        Me.cardRefNum.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.cardRefNum.SizeF = New System.Drawing.SizeF(398.2603!, 40.3802!)
        Me.cardRefNum.StylePriority.UseTextAlignment = False
        Me.cardRefNum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'chargeIdTxt
        '
        Me.chargeIdTxt.Dpi = 254.0!
        Me.chargeIdTxt.LocationFloat = New DevExpress.Utils.PointFloat(151.7394!, 80.76039!)
        Me.chargeIdTxt.Name = "chargeIdTxt"
        Me.chargeIdTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.chargeIdTxt.SizeF = New System.Drawing.SizeF(398.2603!, 40.38019!)
        Me.chargeIdTxt.StylePriority.UseTextAlignment = False
        Me.chargeIdTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cardInfoTxt
        '
        Me.cardInfoTxt.Dpi = 254.0!
        Me.cardInfoTxt.Font = New System.Drawing.Font("SansSerif", 8.5!)
        Me.cardInfoTxt.LocationFloat = New DevExpress.Utils.PointFloat(3.000569!, 0.0!)
        Me.cardInfoTxt.Name = "cardInfoTxt"
        Me.cardInfoTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.cardInfoTxt.SizeF = New System.Drawing.SizeF(546.9992!, 40.38022!)
        Me.cardInfoTxt.StylePriority.UseFont = False
        Me.cardInfoTxt.StylePriority.UseTextAlignment = False
        Me.cardInfoTxt.Text = "CARD:VISA **** **** **** 0000"
        Me.cardInfoTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("SansSerif", 8.5!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1.000381!, 242.981!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(546.9992!, 40.3802!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "CUSTOMER SIGNATURE"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("SansSerif", 8.5!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(3.000377!, 202.6008!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(546.9992!, 40.3802!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "x_______________________________"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CardChargeAmt
        '
        Me.CardChargeAmt.Dpi = 254.0!
        Me.CardChargeAmt.LocationFloat = New DevExpress.Utils.PointFloat(151.7396!, 121.1406!)
        Me.CardChargeAmt.Name = "CardChargeAmt"
        Me.CardChargeAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.CardChargeAmt.SizeF = New System.Drawing.SizeF(398.2603!, 40.38019!)
        Me.CardChargeAmt.StylePriority.UseTextAlignment = False
        Me.CardChargeAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Font = New System.Drawing.Font("SansSerif", 8.5!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(3.000803!, 121.1406!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(148.7388!, 40.3802!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Amount:"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'receipt
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.DetailReport})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(11, 6, 44, 41)
        Me.PageHeight = 2794
        Me.PageWidth = 569
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.RollPaper = True
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "16.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents skuCol As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents savePriceTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TotalPriceTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents saleTaxTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents subPriceTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents receiptKeeperTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents dateTimeTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents itemCountTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReport1 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail2 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents chargeIdTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cardRefNum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cardInfoTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CardChargeAmt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
End Class

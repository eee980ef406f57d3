Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class shelfSticker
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
        Dim Code128Generator1 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.barCode = New DevExpress.XtraReports.UI.XRBarCode()
        Me.caption = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.caption, Me.barCode})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 500.0!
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
        'barCode
        '
        Me.barCode.AutoModule = True
        Me.barCode.Dpi = 254.0!
        Me.barCode.LocationFloat = New DevExpress.Utils.PointFloat(81.26487!, 56.77959!)
        Me.barCode.Module = 5.08!
        Me.barCode.Name = "barCode"
        Me.barCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 100.0!)
        Me.barCode.ShowText = False
        Me.barCode.SizeF = New System.Drawing.SizeF(795.6533!, 224.7295!)
        Me.barCode.StylePriority.UseTextAlignment = False
        Me.barCode.Symbology = Code128Generator1
        Me.barCode.TextAlignment = CType(4096, DevExpress.XtraPrinting.TextAlignment)
        '
        'caption
        '
        Me.caption.CanGrow = False
        Me.caption.Dpi = 254.0!
        Me.caption.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.caption.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 315.5269!)
        Me.caption.Name = "caption"
        Me.caption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.caption.SizeF = New System.Drawing.SizeF(927.0001!, 145.3545!)
        Me.caption.StylePriority.UseFont = False
        Me.caption.StylePriority.UseTextAlignment = False
        Me.caption.Text = "A5-B1-S1"
        Me.caption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.caption.WordWrap = False
        '
        'shelfSticker
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(33, 40, 0, 0)
        Me.PageHeight = 500
        Me.PageWidth = 1000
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
    Friend WithEvents caption As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents barCode As DevExpress.XtraReports.UI.XRBarCode
End Class

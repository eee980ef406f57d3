''' <summary>
''' Prints a two-sided card as two pages from one detail band: the front picture sits at the top, a
''' page break at 850 follows, and the back picture is placed below it. Units are tenths of a
''' millimetre at 254 dpi, so each page measures 54 mm by 85 mm with zero margins and hidden margin
''' bands.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class serviceDogCard
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is only created when the designer adds non-visual components, so it may be
        ' Nothing.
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.backImg = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPageBreak1 = New DevExpress.XtraReports.UI.XRPageBreak()
        Me.frontImg = New DevExpress.XtraReports.UI.XRPictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.frontImg, Me.XrPageBreak1, Me.backImg})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 1700.0!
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
        Me.TopMargin.Visible = False
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'backImg
        '
        Me.backImg.Dpi = 254.0!
        Me.backImg.ImageAlignment = DevExpress.XtraPrinting.ImageAlignment.MiddleCenter
        Me.backImg.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 849.9999!)
        Me.backImg.Name = "backImg"
        Me.backImg.SizeF = New System.Drawing.SizeF(540.0!, 850.0!)
        Me.backImg.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'XrPageBreak1
        '
        Me.XrPageBreak1.Dpi = 254.0!
        Me.XrPageBreak1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 850.0!)
        Me.XrPageBreak1.Name = "XrPageBreak1"
        '
        'frontImg
        '
        Me.frontImg.Dpi = 254.0!
        Me.frontImg.ImageAlignment = DevExpress.XtraPrinting.ImageAlignment.MiddleCenter
        Me.frontImg.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.frontImg.Name = "frontImg"
        Me.frontImg.SizeF = New System.Drawing.SizeF(540.0!, 850.0!)
        Me.frontImg.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'serviceDogCard
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.BorderColor = System.Drawing.Color.Transparent
        Me.BorderWidth = 0.0!
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 850
        Me.PageWidth = 540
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
    Friend WithEvents backImg As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents frontImg As DevExpress.XtraReports.UI.XRPictureBox
    ''' <summary>
    ''' Placed at y 850 inside the 1700-high band, exactly one page height down, so the back picture
    ''' starts a new page.
    ''' </summary>
    Friend WithEvents XrPageBreak1 As DevExpress.XtraReports.UI.XRPageBreak
End Class

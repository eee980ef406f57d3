' Defines a 4 x 6 inch shipping label as a DevExpress report laid out in tenths of a millimetre:
' at Dpi 254, PageWidth 1001 is about 100.1 mm, and the 20-unit side margins leave 961 units,
' enough for the 955-wide border shape. InitializeComponent puts every control in the single
' Detail band and fixes the static text and the logo image. The text and picture controls without
' content are reachable through Friend fields.
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class flatlabel
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips components.Dispose when no container exists, and a false disposing
        ' argument leaves managed objects alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the report's own resources are released either way.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ShapeRectangle1 As DevExpress.XtraPrinting.Shape.ShapeRectangle = New DevExpress.XtraPrinting.Shape.ShapeRectangle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(flatlabel))
        Dim ShapeRectangle2 As DevExpress.XtraPrinting.Shape.ShapeRectangle = New DevExpress.XtraPrinting.Shape.ShapeRectangle()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TrackNum = New DevExpress.XtraReports.UI.XRLabel()
        Me.carrierRouteTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrShape2 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.oIdTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.Fletter = New DevExpress.XtraReports.UI.XRLabel()
        Me.weight = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailImg = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.ReceiveInfoTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.SenderInfoTxt = New DevExpress.XtraReports.UI.XRLabel()
        Me.TrackingPic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.stampsImg = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrShape1 = New DevExpress.XtraReports.UI.XRShape()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TrackNum, Me.carrierRouteTxt, Me.XrShape2, Me.XrLabel1, Me.oIdTxt, Me.Fletter, Me.weight, Me.DetailImg, Me.ReceiveInfoTxt, Me.SenderInfoTxt, Me.TrackingPic, Me.XrPictureBox2, Me.XrLabel3, Me.stampsImg, Me.XrLabel2, Me.XrLine5, Me.XrLine4, Me.XrLine3, Me.XrLine2, Me.XrLine1, Me.XrShape1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 1516.063!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TrackNum
        '
        Me.TrackNum.CanGrow = False
        Me.TrackNum.Dpi = 254.0!
        Me.TrackNum.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.TrackNum.LocationFloat = New DevExpress.Utils.PointFloat(115.6763!, 1141.38!)
        Me.TrackNum.Multiline = True
        Me.TrackNum.Name = "TrackNum"
        Me.TrackNum.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.TrackNum.SizeF = New System.Drawing.SizeF(696.5895!, 61.44861!)
        Me.TrackNum.StylePriority.UseFont = False
        Me.TrackNum.WordWrap = False
        '
        'carrierRouteTxt
        '
        Me.carrierRouteTxt.CanGrow = False
        Me.carrierRouteTxt.Dpi = 254.0!
        Me.carrierRouteTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.carrierRouteTxt.LocationFloat = New DevExpress.Utils.PointFloat(697.2709!, 597.0104!)
        Me.carrierRouteTxt.Multiline = True
        Me.carrierRouteTxt.Name = "carrierRouteTxt"
        Me.carrierRouteTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.carrierRouteTxt.SizeF = New System.Drawing.SizeF(101.3907!, 38.29004!)
        Me.carrierRouteTxt.StylePriority.UseFont = False
        Me.carrierRouteTxt.StylePriority.UseTextAlignment = False
        Me.carrierRouteTxt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.carrierRouteTxt.WordWrap = False
        '
        'XrShape2
        '
        Me.XrShape2.Dpi = 254.0!
        Me.XrShape2.LineWidth = 3
        Me.XrShape2.LocationFloat = New DevExpress.Utils.PointFloat(686.3315!, 587.2692!)
        Me.XrShape2.Name = "XrShape2"
        Me.XrShape2.Shape = ShapeRectangle1
        Me.XrShape2.SizeF = New System.Drawing.SizeF(125.9343!, 58.41992!)
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(800.7772!, 396.5173!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(117.3218!, 47.54736!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "0027"
        Me.XrLabel1.WordWrap = False
        '
        'oIdTxt
        '
        Me.oIdTxt.CanGrow = False
        Me.oIdTxt.Dpi = 254.0!
        Me.oIdTxt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oIdTxt.ForeColor = System.Drawing.Color.Gray
        Me.oIdTxt.LocationFloat = New DevExpress.Utils.PointFloat(740.2112!, 1436.56!)
        Me.oIdTxt.Multiline = True
        Me.oIdTxt.Name = "oIdTxt"
        Me.oIdTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.oIdTxt.SizeF = New System.Drawing.SizeF(195.7886!, 34.85962!)
        Me.oIdTxt.StylePriority.UseFont = False
        Me.oIdTxt.StylePriority.UseForeColor = False
        Me.oIdTxt.WordWrap = False
        '
        'Fletter
        '
        Me.Fletter.BackColor = System.Drawing.Color.Transparent
        Me.Fletter.CanGrow = False
        Me.Fletter.Dpi = 254.0!
        Me.Fletter.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fletter.LocationFloat = New DevExpress.Utils.PointFloat(24.99999!, 0.0!)
        Me.Fletter.Name = "Fletter"
        Me.Fletter.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Fletter.SizeF = New System.Drawing.SizeF(172.8236!, 247.1189!)
        Me.Fletter.StylePriority.UseBackColor = False
        Me.Fletter.StylePriority.UseFont = False
        Me.Fletter.Text = "F"
        Me.Fletter.WordWrap = False
        '
        'weight
        '
        Me.weight.CanGrow = False
        Me.weight.Dpi = 254.0!
        Me.weight.Font = New System.Drawing.Font("Arial", 6.35!)
        Me.weight.ForeColor = System.Drawing.Color.Gray
        Me.weight.LocationFloat = New DevExpress.Utils.PointFloat(249.3471!, 185.0!)
        Me.weight.Multiline = True
        Me.weight.Name = "weight"
        Me.weight.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.weight.SizeF = New System.Drawing.SizeF(158.0622!, 42.19437!)
        Me.weight.StylePriority.UseFont = False
        Me.weight.StylePriority.UseForeColor = False
        Me.weight.WordWrap = False
        '
        'DetailImg
        '
        Me.DetailImg.Dpi = 254.0!
        Me.DetailImg.LocationFloat = New DevExpress.Utils.PointFloat(236.6692!, 74.81061!)
        Me.DetailImg.Name = "DetailImg"
        Me.DetailImg.SizeF = New System.Drawing.SizeF(170.7401!, 107.2096!)
        Me.DetailImg.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'ReceiveInfoTxt
        '
        Me.ReceiveInfoTxt.CanGrow = False
        Me.ReceiveInfoTxt.Dpi = 254.0!
        Me.ReceiveInfoTxt.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.ReceiveInfoTxt.LocationFloat = New DevExpress.Utils.PointFloat(172.5764!, 654.7496!)
        Me.ReceiveInfoTxt.Multiline = True
        Me.ReceiveInfoTxt.Name = "ReceiveInfoTxt"
        Me.ReceiveInfoTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ReceiveInfoTxt.SizeF = New System.Drawing.SizeF(745.5226!, 191.0945!)
        Me.ReceiveInfoTxt.StylePriority.UseFont = False
        Me.ReceiveInfoTxt.Text = "Receiver Address:"
        Me.ReceiveInfoTxt.WordWrap = False
        '
        'SenderInfoTxt
        '
        Me.SenderInfoTxt.CanGrow = False
        Me.SenderInfoTxt.Dpi = 254.0!
        Me.SenderInfoTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderInfoTxt.LocationFloat = New DevExpress.Utils.PointFloat(12.13!, 396.5173!)
        Me.SenderInfoTxt.Multiline = True
        Me.SenderInfoTxt.Name = "SenderInfoTxt"
        Me.SenderInfoTxt.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.SenderInfoTxt.SizeF = New System.Drawing.SizeF(732.9991!, 177.002!)
        Me.SenderInfoTxt.StylePriority.UseFont = False
        Me.SenderInfoTxt.Text = "SenderInfoTxt"
        Me.SenderInfoTxt.WordWrap = False
        '
        'TrackingPic
        '
        Me.TrackingPic.Dpi = 254.0!
        Me.TrackingPic.LocationFloat = New DevExpress.Utils.PointFloat(161.0803!, 845.8442!)
        Me.TrackingPic.Name = "TrackingPic"
        Me.TrackingPic.SizeF = New System.Drawing.SizeF(663.2551!, 70.34045!)
        Me.TrackingPic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.Dpi = 254.0!
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        Me.XrPictureBox2.LocationFloat = New DevExpress.Utils.PointFloat(726.28!, 22.0!)
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.SizeF = New System.Drawing.SizeF(209.7235!, 61.93244!)
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(236.6692!, 25.0!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(445.0613!, 36.22729!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "US POSTAGE AND FEES PAID"
        Me.XrLabel3.WordWrap = False
        '
        'stampsImg
        '
        Me.stampsImg.Dpi = 254.0!
        Me.stampsImg.LocationFloat = New DevExpress.Utils.PointFloat(418.1621!, 86.93243!)
        Me.stampsImg.Name = "stampsImg"
        Me.stampsImg.SizeF = New System.Drawing.SizeF(532.8379!, 160.6227!)
        Me.stampsImg.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(172.5764!, 283.9141!)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(679.3481!, 66.06824!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "USPS FIRST CLASS MAIL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel2.WordWrap = False
        '
        'XrLine5
        '
        Me.XrLine5.BackColor = System.Drawing.Color.Transparent
        Me.XrLine5.Dpi = 254.0!
        Me.XrLine5.LineWidth = 10
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1396.776!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(951.0!, 10.0!)
        Me.XrLine5.StylePriority.UseBackColor = False
        '
        'XrLine4
        '
        Me.XrLine4.BackColor = System.Drawing.Color.Transparent
        Me.XrLine4.Dpi = 254.0!
        Me.XrLine4.LineWidth = 10
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 930.9003!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(951.0!, 10.0!)
        Me.XrLine4.StylePriority.UseBackColor = False
        '
        'XrLine3
        '
        Me.XrLine3.BackColor = System.Drawing.Color.Transparent
        Me.XrLine3.Dpi = 254.0!
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 367.7109!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(951.0!, 5.0!)
        Me.XrLine3.StylePriority.UseBackColor = False
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine2.LineWidth = 3
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(220.0593!, 15.89909!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(5.09!, 244.0!)
        '
        'XrLine1
        '
        Me.XrLine1.BackColor = System.Drawing.Color.Transparent
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.9999863!, 258.5794!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(951.0!, 5.0!)
        Me.XrLine1.StylePriority.UseBackColor = False
        '
        'XrShape1
        '
        Me.XrShape1.Dpi = 254.0!
        Me.XrShape1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 15.8991!)
        Me.XrShape1.Name = "XrShape1"
        Me.XrShape1.Shape = ShapeRectangle2
        Me.XrShape1.SizeF = New System.Drawing.SizeF(955.0001!, 1475.164!)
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
        'flatlabel
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 0, 0)
        Me.PageHeight = 1501
        Me.PageWidth = 1001
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PaperName = "4.00"" x 6.00"" - (10.16cm x 15.2"
        Me.PrinterName = "Zebra  ZP 450-200 dpi"
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "16.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Fletter As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrShape1 As DevExpress.XtraReports.UI.XRShape
    ''' <summary>
    ''' stampsImg, DetailImg and TrackingPic have no image in the layout and use ZoomImage, so an
    ''' assigned image scales to fit its box with its aspect ratio kept.
    ''' </summary>
    Friend WithEvents stampsImg As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents weight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailImg As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents ReceiveInfoTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SenderInfoTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TrackingPic As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents oIdTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents carrierRouteTxt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrShape2 As DevExpress.XtraReports.UI.XRShape
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' With CanGrow and WordWrap off, tracking text wider than 696.6 units is clipped instead of
    ''' growing the label.
    ''' </summary>
    Friend WithEvents TrackNum As DevExpress.XtraReports.UI.XRLabel
End Class

''' <summary>
''' Lays out a custom 210 x 228 mm page in tenths of a millimetre with zero margins. The page holds
''' three identical slots stacked about 760 units apart. Each slot has name, amount-in-words,
''' amount, date and address labels plus one picture box. Callers fill the Friend labels directly,
''' may call setMargin to offset the whole layout, and call showSignature to pick how many slot
''' images print. A full-page picture box is loaded but hidden.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class checkPrint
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

    ' NOTE: The following procedure is required by the report designer
    ' It can be modified using the report designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(checkPrint))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrPictureBox4 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox3 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.dateStr3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.words3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.name3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.amount3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.address3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.words2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.dateStr2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.name2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.amount2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.address2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.address1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.dateStr1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.amount1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.words1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.name1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox4, Me.XrPictureBox3, Me.XrPictureBox2, Me.dateStr3, Me.words3, Me.name3, Me.amount3, Me.address3, Me.words2, Me.dateStr2, Me.name2, Me.amount2, Me.address2, Me.address1, Me.dateStr1, Me.amount1, Me.words1, Me.name1, Me.XrPictureBox1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 2280.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPictureBox4
        '
        Me.XrPictureBox4.Dpi = 254.0!
        Me.XrPictureBox4.Image = CType(resources.GetObject("XrPictureBox4.Image"), System.Drawing.Image)
        Me.XrPictureBox4.LocationFloat = New DevExpress.Utils.PointFloat(1416.448!, 497.6888!)
        Me.XrPictureBox4.Name = "XrPictureBox4"
        Me.XrPictureBox4.SizeF = New System.Drawing.SizeF(478.8959!, 100.7534!)
        Me.XrPictureBox4.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrPictureBox3
        '
        Me.XrPictureBox3.Dpi = 254.0!
        Me.XrPictureBox3.Image = CType(resources.GetObject("XrPictureBox3.Image"), System.Drawing.Image)
        Me.XrPictureBox3.LocationFloat = New DevExpress.Utils.PointFloat(1389.063!, 1261.602!)
        Me.XrPictureBox3.Name = "XrPictureBox3"
        Me.XrPictureBox3.SizeF = New System.Drawing.SizeF(478.8959!, 100.7534!)
        Me.XrPictureBox3.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.Dpi = 254.0!
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        Me.XrPictureBox2.LocationFloat = New DevExpress.Utils.PointFloat(1389.063!, 2027.086!)
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.SizeF = New System.Drawing.SizeF(478.8959!, 100.7534!)
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'dateStr3
        '
        Me.dateStr3.Dpi = 254.0!
        Me.dateStr3.LocationFloat = New DevExpress.Utils.PointFloat(1542.208!, 1712.233!)
        Me.dateStr3.Name = "dateStr3"
        Me.dateStr3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.dateStr3.SizeF = New System.Drawing.SizeF(253.9999!, 58.42!)
        '
        'words3
        '
        Me.words3.Dpi = 254.0!
        Me.words3.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.words3.LocationFloat = New DevExpress.Utils.PointFloat(95.41666!, 1894.583!)
        Me.words3.Name = "words3"
        Me.words3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.words3.SizeF = New System.Drawing.SizeF(1545.167!, 58.4198!)
        Me.words3.StylePriority.UseFont = False
        '
        'name3
        '
        Me.name3.Dpi = 254.0!
        Me.name3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.name3.LocationFloat = New DevExpress.Utils.PointFloat(272.6881!, 1789.172!)
        Me.name3.Name = "name3"
        Me.name3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.name3.SizeF = New System.Drawing.SizeF(590.0209!, 58.41998!)
        Me.name3.StylePriority.UseFont = False
        '
        'amount3
        '
        Me.amount3.Dpi = 254.0!
        Me.amount3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amount3.LocationFloat = New DevExpress.Utils.PointFloat(1714.667!, 1810.339!)
        Me.amount3.Name = "amount3"
        Me.amount3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.amount3.SizeF = New System.Drawing.SizeF(269.875!, 58.42004!)
        Me.amount3.StylePriority.UseFont = False
        '
        'address3
        '
        Me.address3.Dpi = 254.0!
        Me.address3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.address3.LocationFloat = New DevExpress.Utils.PointFloat(150.9794!, 2045.606!)
        Me.address3.Multiline = True
        Me.address3.Name = "address3"
        Me.address3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.address3.SizeF = New System.Drawing.SizeF(780.5211!, 108.6906!)
        Me.address3.StylePriority.UseFont = False
        '
        'words2
        '
        Me.words2.Dpi = 254.0!
        Me.words2.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.words2.LocationFloat = New DevExpress.Utils.PointFloat(124.5215!, 1103.479!)
        Me.words2.Multiline = True
        Me.words2.Name = "words2"
        Me.words2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.words2.SizeF = New System.Drawing.SizeF(1553.104!, 69.00317!)
        Me.words2.StylePriority.UseFont = False
        Me.words2.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'dateStr2
        '
        Me.dateStr2.Dpi = 254.0!
        Me.dateStr2.LocationFloat = New DevExpress.Utils.PointFloat(1528.979!, 931.7112!)
        Me.dateStr2.Name = "dateStr2"
        Me.dateStr2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.dateStr2.SizeF = New System.Drawing.SizeF(253.9999!, 58.42!)
        '
        'name2
        '
        Me.name2.Dpi = 254.0!
        Me.name2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.name2.LocationFloat = New DevExpress.Utils.PointFloat(296.5006!, 1021.881!)
        Me.name2.Name = "name2"
        Me.name2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.name2.SizeF = New System.Drawing.SizeF(590.0209!, 58.41998!)
        Me.name2.StylePriority.UseFont = False
        '
        'amount2
        '
        Me.amount2.Dpi = 254.0!
        Me.amount2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amount2.LocationFloat = New DevExpress.Utils.PointFloat(1730.542!, 1050.985!)
        Me.amount2.Name = "amount2"
        Me.amount2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.amount2.SizeF = New System.Drawing.SizeF(254.0001!, 58.42!)
        Me.amount2.StylePriority.UseFont = False
        '
        'address2
        '
        Me.address2.Dpi = 254.0!
        Me.address2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.address2.LocationFloat = New DevExpress.Utils.PointFloat(150.9794!, 1261.602!)
        Me.address2.Multiline = True
        Me.address2.Name = "address2"
        Me.address2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.address2.SizeF = New System.Drawing.SizeF(767.2919!, 140.441!)
        Me.address2.StylePriority.UseFont = False
        '
        'address1
        '
        Me.address1.Dpi = 254.0!
        Me.address1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.address1.LocationFloat = New DevExpress.Utils.PointFloat(174.7923!, 508.2721!)
        Me.address1.Multiline = True
        Me.address1.Name = "address1"
        Me.address1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.address1.SizeF = New System.Drawing.SizeF(711.7293!, 124.5657!)
        Me.address1.StylePriority.UseFont = False
        '
        'dateStr1
        '
        Me.dateStr1.Dpi = 254.0!
        Me.dateStr1.LocationFloat = New DevExpress.Utils.PointFloat(1528.979!, 177.5429!)
        Me.dateStr1.Name = "dateStr1"
        Me.dateStr1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.dateStr1.SizeF = New System.Drawing.SizeF(253.9999!, 58.42!)
        '
        'amount1
        '
        Me.amount1.Dpi = 254.0!
        Me.amount1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amount1.LocationFloat = New DevExpress.Utils.PointFloat(1730.542!, 291.1021!)
        Me.amount1.Name = "amount1"
        Me.amount1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.amount1.SizeF = New System.Drawing.SizeF(254.0001!, 58.42!)
        Me.amount1.StylePriority.UseFont = False
        '
        'words1
        '
        Me.words1.Dpi = 254.0!
        Me.words1.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.words1.LocationFloat = New DevExpress.Utils.PointFloat(95.41698!, 368.0429!)
        Me.words1.Name = "words1"
        Me.words1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.words1.SizeF = New System.Drawing.SizeF(1571.625!, 58.41998!)
        Me.words1.StylePriority.UseFont = False
        '
        'name1
        '
        Me.name1.Dpi = 254.0!
        Me.name1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.name1.LocationFloat = New DevExpress.Utils.PointFloat(296.5006!, 280.7304!)
        Me.name1.Name = "name1"
        Me.name1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.name1.SizeF = New System.Drawing.SizeF(590.0209!, 58.41998!)
        Me.name1.StylePriority.UseFont = False
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Dpi = 254.0!
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(2100.0!, 2280.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.XrPictureBox1.Visible = False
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
        'checkPrint
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 2280
        Me.PageWidth = 2100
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
    Friend WithEvents name1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents words1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents dateStr1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents amount1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents dateStr3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents words3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents name3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents amount3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents address3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents words2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents dateStr2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents name2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents amount2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents address2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents address1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Stretched over the whole 2100 x 2280 page, but set to Visible = False, so it prints only if
    ''' code turns it on.
    ''' </summary>
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox4 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox3 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox

    ''' <summary>
    ''' Values are in tenths of a millimetre because of ReportUnit. Since the designer margins are
    ''' zero, setMargin(50, 30) moves every field 5 mm right and 3 mm down on the page.
    ''' </summary>
    Public Function setMargin(left As Integer, Top As Integer)
        Margins.Left = left
        Margins.Top = Top
    End Function

    ''' <summary>
    ''' XrPictureBox4 sits in the top slot, XrPictureBox3 in the middle and XrPictureBox2 in the
    ''' bottom. So count 1 shows only the top image and 2 shows the top two; any other value,
    ''' including 0 or negatives, shows all three.
    ''' </summary>
    Sub showSignature(count As Integer)
        Select Case count
            Case 1
                XrPictureBox3.Visible = False
                XrPictureBox2.Visible = False
                XrPictureBox4.Visible = True
            Case 2
                XrPictureBox2.Visible = False
                XrPictureBox3.Visible = True
                XrPictureBox4.Visible = True

            Case Else
                XrPictureBox2.Visible = True
                XrPictureBox3.Visible = True
                XrPictureBox4.Visible = True


        End Select


    End Sub
    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

    End Sub
End Class

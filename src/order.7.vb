' Lays out a customer's image as a grid of identical print pieces on a fixed-width roll, adds
' rulers and buyer crop marks to the on-screen preview, and renders header strips with barcodes.
' When the preview control finishes loading, the image is oriented, kept as the source image,
' shown with a ruler border and sized. calculateAlignment then reads the form's gap and size
' fields, picks the piece orientation with the larger printable area, and returns piece size,
' piece counts and gaps. generateImg turns that result into a grid bitmap, stacks the requested
' copies under an optional header, and shows and returns it at 150 dpi. The source image is shared
' mutable state: calculateAlignment rotates it in place.
Option Compare Text
Imports System.ComponentModel
Imports System.Math

Partial Public Class order
    Inherits DevExpress.XtraEditors.XtraForm
    Implements INotifyPropertyChanged

#Region "直接在原始上上切图"

#Region "在图片定制时将原始图片直接以单页打印纸选择切图"

    ''' <summary>
    ''' Validates the form's inch fields and returns Nothing after showing a message at the first
    ''' failure. On success it returns the piece size in pixels, how many pieces fit across and down
    ''' the roll, and the inch gaps between them. With reset True the image is left in the
    ''' orientation chosen for printing; with False a 90 degree turn is undone before returning.
    ''' </summary>
    Private Function calculateAlignment(reset As Boolean) As alignmentInfo
        Dim alignInfo As New alignmentInfo
        If customImageLoaded = False Then
            MsgBox("The orignal file has Not downloaded yet. 原始图片还未下载完毕！", MsgBoxStyle.Critical)
            Return Nothing
        End If
        If xGapTxt.Text = "" Then
            MsgBox("X Gap Is required! X最小间距是必须的!")
            Return Nothing
        End If
        If yGapTxt.Text = "" Then
            MsgBox("Y Gap Is required! Y最小间距是必须的!")
            Return Nothing
        End If
        If singleWidthTxt.Text = "" Then
            MsgBox("single Width  Is required! X最小间距是必须的!")
            Return Nothing
        End If
        If MaxHeightTxt.Text = "" Then
            MsgBox("Max Height Is required! Y最小间距是必须的!")
            Return Nothing
        End If
        ' All six values are inches; the checks below reject zero or negative values before any
        ' division uses them.
        MinxGap = CDbl(xGapTxt.Text)
        MinyGap = CDbl(yGapTxt.Text)
        singleWidth = CDbl(singleWidthTxt.Text)
        singleHeight = CDbl(singleHeightTxt.Text)
        maxPrintWidth = CDbl(MaxWidthTxt.Text)
        maxPrintHeight = CDbl(MaxHeightTxt.Text)
        If MinxGap <= 0 Then
            MsgBox("Min X Gap Is incorrect", MsgBoxStyle.Critical)
            xGapTxt.Focus()
            Return Nothing
        End If
        If MinyGap <= 0 Then
            MsgBox("Min Y Gap Is incorrect", MsgBoxStyle.Critical)
            yGapTxt.Focus()
            Return Nothing
        End If
        If singleWidth <= 0 Then
            MsgBox("single Width Is incorrect", MsgBoxStyle.Critical)
            singleWidthTxt.Focus()
            Return Nothing
        End If
        If singleHeight <= 0 Then
            MsgBox("single Heightp Is incorrect", MsgBoxStyle.Critical)
            singleHeightTxt.Focus()
            Return Nothing
        End If
        If maxPrintWidth <= 0 Then
            MsgBox("max Print Width Is incorrect", MsgBoxStyle.Critical)
            MaxWidthTxt.Focus()
            Return Nothing
        End If
        If maxPrintHeight <= 0 Then
            MsgBox("max Print Height   Is incorrect", MsgBoxStyle.Critical)
            MaxHeightTxt.Focus()
            Return Nothing
        End If
        If orignalCustomImg Is Nothing Then
            MsgBox(" orignal Image  Is incorrect", MsgBoxStyle.Critical)
            MaxHeightTxt.Focus()
            Return Nothing
        End If
        ' Image is a reference type, so every RotateFlip on buyerInputImg also turns
        ' orignalCustomImg and whatever else holds that object.
        Dim buyerInputImg As Image = orignalCustomImg
        ' The piece box is converted from inches to pixels at dpi, so a 4 x 3 inch piece becomes a
        ' 600 x 450 box.
        Dim targetmax As Size = MaxPrintableSize(New Size(singleWidth * dpi, singleHeight * dpi), New Size(buyerInputImg.Width, buyerInputImg.Height))
        Dim spacesize As Integer = targetmax.Width * targetmax.Height ' 每一个单元的canvas的最大可用面积
        Dim actualPrintWidth As Integer = 0
        Dim actualPrintHeight As Integer = 0
        Dim yOffset As Integer = 0  ' 旋转方向
        ' For a square piece the area is the same either way, so only the image shape matters: a
        ' portrait fit is turned 90 degrees and its width and height are swapped.
        If singleWidth = singleHeight Then
            If targetmax.Width < targetmax.Height Then
                'The buyer input is portrait, so fixed the preview
                buyerInputImg.RotateFlip(RotateFlipType.Rotate90FlipNone)
                yOffset = 90 ' 这个无需判断可用面积
                actualPrintWidth = targetmax.Height
                actualPrintHeight = targetmax.Width
            Else
                actualPrintWidth = targetmax.Width
                actualPrintHeight = targetmax.Height
            End If
        Else ' single Width Is <> from single Height
            ' For a non-square piece both orientations are tried: the image is turned 90 degrees,
            ' fitted again, and the two fitted areas are compared.
            buyerInputImg.RotateFlip(RotateFlipType.Rotate90FlipNone)
            yOffset = 90 ' 这个无需判断可用面积
            ' 相反该宽高再进行比较 可行面积
            Dim targetmaxchangeWH As Size = MaxPrintableSize(New Size(singleWidth * dpi, singleHeight * dpi), New Size(buyerInputImg.Width, buyerInputImg.Height))
            Dim spacesizeReverse As Integer = targetmaxchangeWH.Width * targetmaxchangeWH.Height
            ' Ties keep the unrotated fit. The 270 degree turn completes a full circle, so the
            ' image ends up back in its loaded orientation.
            If spacesize >= spacesizeReverse Then
                'The buyer input is portrait, so fixed the preview
                actualPrintWidth = targetmax.Width
                actualPrintHeight = targetmax.Height
                buyerInputImg.RotateFlip(RotateFlipType.Rotate270FlipNone)
                yOffset = 270 ' 反正旋转这么多就行了
            ElseIf spacesize < spacesizeReverse Then
                actualPrintWidth = targetmaxchangeWH.Width
                actualPrintHeight = targetmaxchangeWH.Height
            End If
        End If
        Dim actualPrintHeightInch As Double = Round(actualPrintHeight / 150, 2)
        Dim actualPrintWidthInch As Double = Round(actualPrintWidth / 150, 2)
        ' 现在有点不相信 把上面原来的代码和这段一般新的代码只能算返回多少个
        Dim maxXqtyValue As Double = (maxPrintWidth + MinxGap) / (MinxGap + actualPrintWidth / 150)
        Dim maxXqty As Integer
        ' The integer part is taken as the text before the decimal point, so 5.29 gives 5. A
        ' whole-number result has no point and is assigned directly.
        If InStr(maxXqtyValue.ToString(), ".") > 0 Then
            maxXqty = maxXqtyValue.ToString.Substring(0, maxXqtyValue.ToString.IndexOf("."))
        Else
            maxXqty = maxXqtyValue
        End If
        ' Same fit down the roll. Example: a 10 in height, 0.2 in gap and 450 px (3 in) pieces
        ' give 10.2 / 3.2 = 3.19, so 3 rows.
        Dim maxYqtyValue As Double = (maxPrintHeight + MinyGap) / (MinyGap + actualPrintHeight / 150)
        Dim maxYqty As Integer
        If InStr(CStr(maxYqtyValue), ".") > 0 Then
            maxYqty = maxYqtyValue.ToString.Substring(0, maxYqtyValue.ToString.IndexOf("."))
        Else
            maxYqty = maxYqtyValue
        End If
        Dim actualXgap As Double
        ' When forced, the minimum gap is used. Otherwise the space left over is spread over the
        ' gaps between pieces: (22 - 5 * 4) / 4 = 0.5 in for the example above. A single piece has
        ' no gap.
        If forceXgapSwitch.Checked Then
            actualXgap = MinxGap
        Else
            If maxXqty = 1 Then
                actualXgap = 0
            Else
                actualXgap = (maxPrintWidth - maxXqty * actualPrintWidth / 150) / (maxXqty - 1)
            End If
        End If
        Dim actualYgap As Double
        If forceYGapSwitch.Checked Then
            actualYgap = MinyGap
        Else
            If maxYqty = 1 Then
                actualYgap = 0
            Else
                ' Continuing the example, (10 - 3 * 3) / 2 = 0.5 in.
                actualYgap = (maxPrintHeight - maxYqty * actualPrintHeight / 150) / (maxYqty - 1)
            End If
        End If
        ' The vertical gap is capped at 0.4 in, so the 0.5 in from the example becomes 0.4.
        If actualYgap > 0.4 Then
            actualYgap = 0.4
        End If
        ' This will limit the ycount for ysquare printing，always cause squre printing is more trouble the V printing
        Dim TotalPrintableInWidthPiexl As Integer = CInt(maxPrintWidth * dpi)
        Dim TotalPrintableInWidthPiexlFormGap As Integer = CInt(maxPrintWidth * dpi)

        alignInfo.img = buyerInputImg
        alignInfo.actualPrintHeight = actualPrintHeight
        alignInfo.actualPrintWidth = actualPrintWidth
        alignInfo.maxXqty = maxXqty
        alignInfo.maxYqty = maxYqty

        ' Next part is for solve the sqaure printing,cannot simply calculate 1040mm card the is too few.
        Dim xsum As Integer = maxXqty * alignInfo.maxYqty
        ' Rows are limited to what customOriFitXQty times customOriFitYQty pieces need. Example:
        ' 12 pieces with 5 across need Ceiling(2.4) = 3 rows. A computed 5 rows exceeds 1.34 * 3 =
        ' 4.02, so rows become 4 and Label78 turns red.
        Dim xyCount As Integer = customOriFitXQty * customOriFitYQty
        Dim smallestYqty As Integer = Ceiling(xyCount / maxXqty)
        If alignInfo.maxYqty > 1.34 * smallestYqty Then
            alignInfo.maxYqty = smallestYqty + 1
            Label78.ForeColor = Color.Red
        Else
            Label78.ForeColor = Color.Black
        End If
        alignInfo.xGap = actualXgap
        alignInfo.yGap = actualYgap
        ' Only a 90 degree turn is undone here. After a 270 degree turn the image is already back
        ' in its loaded orientation.
        If reset = False Then
            If yOffset = 90 Then
                buyerInputImg.RotateFlip(RotateFlipType.Rotate270FlipNone)
            ElseIf yOffset = 270 Then
            End If

        End If

        Return alignInfo
    End Function

    ''' <summary>
    ''' Builds one grid of pieces, stacks copies of it centred on a roll paperMax inches wide, and
    ''' puts the result in the preview. A finalImage that is already set is returned as is, and
    ''' nothing is recomputed.
    ''' </summary>
    Private Function generateImg(header As IdHeader) As Bitmap
        If Not finalImage Is Nothing Then
            Return finalImage
        End If
        Dim paperMax As Double = CDbl(MaxWidthTxt.Text.Trim)
        Dim alignInfo As New alignmentInfo
        ' how to align the cutting 
        ' you just need to give the max x and Y size
        Dim ai As Object = calculateAlignment(True)
        If Not ai Is Nothing Then
            alignInfo = ai
        End If
        Dim plongeX As Integer = xQtyTxt.Text
        Dim plongeY As Integer = yQtyTxt.Text
        Dim maxX As Integer
        ' The requested counts in xQtyTxt and yQtyTxt are reduced to what fits on the roll.
        If plongeX < alignInfo.maxXqty Then
            maxX = plongeX
        Else
            maxX = alignInfo.maxXqty
        End If
        Dim maxY As Integer
        If plongeY < alignInfo.maxYqty Then
            maxY = plongeY
        Else
            maxY = alignInfo.maxYqty
        End If
        Dim totalGapInWidthInch As Double = (maxX - 1) * alignInfo.xGap
        Dim totalGapInHeightInch As Double = (maxY - 1) * alignInfo.yGap
        Dim ratio As Double = orignalCustomImg.Width / orignalCustomImg.Height
        ' Grid size is pieces plus inch gaps converted at dpi. Example: 5 pieces of 600 px with
        ' 0.5 in gaps give 4 * 0.5 * 150 + 3000 = 3300 px.
        Dim firstImageHEightInPixel As Integer = CInt(totalGapInHeightInch * dpi + (alignInfo.actualPrintHeight * maxY))
        Dim firstImageWidthInPixel As Integer = CInt(totalGapInWidthInch * dpi + (alignInfo.actualPrintWidth * maxX))
        Dim tmpImg As New Bitmap(firstImageWidthInPixel, firstImageHEightInPixel)
        Dim tmpG As Graphics = Graphics.FromImage(tmpImg)
        Dim tmpx As Integer = 0
        Dim tmpY As Integer = 0
        Dim xStart As Integer = 0
        Dim ystart As Integer = 0
        For i = 1 To maxY
            xStart = 0
            For j = 1 To maxX
                tmpG.DrawImage(alignInfo.img, xStart, ystart, alignInfo.actualPrintWidth, alignInfo.actualPrintHeight)
                tmpx = xStart + alignInfo.actualPrintWidth
                ' The next column starts at j pieces plus j gaps from the left. For 600 px pieces
                ' and 0.5 in gaps, the second column is at 600 + 75 = 675 px. tmpx holds the right
                ' edge of the last piece drawn.
                xStart = CInt(alignInfo.actualPrintWidth * j + alignInfo.xGap * j * dpi) ' j针对x轴方向
                ' Send the next one to xnext
            Next
            tmpY = ystart + alignInfo.actualPrintHeight
            ' Rows advance the same way. tmpY ends as the bottom edge of the last row.
            ystart = CInt(alignInfo.actualPrintHeight * i + alignInfo.yGap * i * dpi)
        Next
        tmpG.ResetTransform()
        tmpG.Dispose()
        ' The smaller part one will represent the length
        ' If not match in the middle or on the bottom issue heve to adjust a lot here
        If tmpY > tmpx And tmpY <= maxPrintWidth * 150 Then
            tmpImg.RotateFlip(RotateFlipType.Rotate90FlipNone)
            firstImageHEightInPixel = tmpx
        End If
        ' The header reserves one inch (dpi pixels) at the top, and the bottom cut line reserves
        ' 60 px.
        Dim HeaderOffset As Integer = If(Not header Is Nothing, dpi, 0)
        Dim lastCuttingLine As Integer = If(cutomBottomSepratorCk.Checked, 60, 0)
        ' 0.4 in of spacing after each copy, 60 px at 150 dpi. It is held as text and converted
        ' back to a number in the arithmetic below.
        Dim oneoff As String = 0.4 * dpi
        Dim copies As Integer = customYcopyNumTxt.Text
        If copies <= 0 Then
            MsgBox("Print quaility Is 0. If this Is header file ,then will create header image .打印数量为0，如果此文件是头文件则会输出打印头！", MsgBoxStyle.Information)
        End If
        ' Page height = header + cut line + (grid height + spacing) * copies. Example: 1500 px
        ' grid, 2 copies, header and cut line give 150 + 60 + 1560 * 2 = 3330. With zero copies
        ' and a header, only the header strip is produced.
        Dim imgHeightp As Integer = CInt(HeaderOffset + lastCuttingLine + (firstImageHEightInPixel + oneoff) * copies)
        Dim ystart2 As Integer = 0
        Dim paperMaxInPixel As Integer = CInt(paperMax * dpi)
        If imgHeightp = 0 Then
            Return Nothing
        End If
        Dim target As New Bitmap(paperMaxInPixel, imgHeightp)
        Dim g As Graphics = Graphics.FromImage(target)
        Dim pen As New Pen(Color.DarkBlue, 2)
        Dim xCutlinestartP As Integer = 300
        ' The cut line runs from 2 in from the left (300 px) to 2 in short of the right edge of
        ' the roll.
        Dim xCutlineEndp As Integer = CInt((paperMax - 2) * 150)
        ' Header:  25*6*150,1600p
        If Not header Is Nothing Then
            ' Four colour swatches, then the title, the barcode and an optional logo, all in the
            ' top 100 px. They sit above the divider line drawn at y = 100.
            g.FillRectangle(New SolidBrush(Color.FromArgb(0, 160, 233)), New Rectangle(20, 10, 50, 80))
            g.FillRectangle(New SolidBrush(Color.FromArgb(228, 0, 127)), New Rectangle(70, 10, 50, 80))
            g.FillRectangle(New SolidBrush(Color.FromArgb(255, 254, 0)), New Rectangle(120, 10, 50, 80))
            g.FillRectangle(New SolidBrush(Color.FromArgb(34, 24, 21)), New Rectangle(170, 10, 50, 80))
            g.DrawString(header.title, New Font("Arial", 50, FontStyle.Bold), System.Drawing.Brushes.Black, 240, 10)
            g.DrawImage(newbarcode(header.barcode), 550, 10)
            If valrodexLogoShowCb.Checked Then
                g.DrawImage(header.logo, 1000, 5, 173, 100)
            End If
            g.DrawLine(pen, xCutlinestartP, 100, xCutlineEndp, 100)
            ystart2 = ystart2 + dpi
        End If
        Dim scalling As GraphicsUnit = GraphicsUnit.Pixel
        For i = 1 To copies
            ' Each copy is centred across the roll and placed below the previous one plus the 60
            ' px spacing.
            Dim xcenter As Integer = CInt(((paperMaxInPixel - tmpImg.Width) / 2))
            ' 坐标
            g.DrawImage(tmpImg, xcenter, ystart2)
            ystart2 = CInt(ystart2 + (tmpImg.Height + oneoff))
        Next
        If cutomBottomSepratorCk.Checked = True Then
            g.DrawLine(pen, xCutlinestartP, ystart2, xCutlineEndp, ystart2)
        End If
        g.ResetTransform()
        g.Dispose()
        customOrignalImgPe.Image = target
        Dim imgW As Double = Math.Round(target.Width / 150, 2)
        Dim imgh As Double = Math.Round(target.Height / 150, 2)
        customOrignalImgPe.Properties.Caption.Text = "Width:" & target.Width & "px  Height:" & target.Height & " px Print size:" & imgW & " In. x " & imgh & " In."
        ' The pixels are laid out at 150 per inch, and this tags the bitmap so it prints at that
        ' physical size.
        target.SetResolution(150, 150)
        Return target
    End Function

#End Region

#End Region

    ''' <summary>
    ''' Runs when the preview finishes loading. For a non-square image that arrives with width and
    ''' height swapped against loadedImgWidth and loadedImgHeight, the image is turned 90 degrees
    ''' back to match.
    ''' </summary>
    Private Sub customOrignalImgPe_LoadCompleted(sender As Object, e As EventArgs) Handles customOrignalImgPe.LoadCompleted
        customImageLoaded = True
        If loadedImgWidth <> loadedImgHeight Then
            If loadedImgWidth = customOrignalImgPe.Image.Height And loadedImgHeight = customOrignalImgPe.Image.Width Then
                customOrignalImgPe.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            End If
        End If

        ' The unbordered image is kept as the print source before the preview is replaced with its
        ' bordered, ruled copy.
        orignalCustomImg = customOrignalImgPe.Image
        orgImg = customOrignalImgPe.Image
        customOrignalImgPe.Image = addBoarderToImage(customOrignalImgPe.Image, True)
        caculateImgSize(False)
    End Sub

    ''' <summary>
    ''' Returns the buyer's crop rectangle, scaled to an image of the given width, from the single
    ''' ImageCustomization row of the current order item. An empty rectangle comes back when the
    ''' column is missing, the placement is null, or there is not exactly one row.
    ''' </summary>
    Private Function getbuyerPlacementPostion(width As Integer, height As Integer) As Rectangle
        ' 我要求出左上角起点坐标和右下角终点的坐标
        If customInfoDt.Columns.Contains("orderItemId") = False Then
            Return New Rectangle(0, 0, 0, 0)
        End If
        ' Single quotes in the id are doubled so the DataTable.Select filter string stays well
        ' formed.
        Dim qCustomInfoRs = customInfoDt.Select("orderItemId='" & Replace(currentOrderItemId, "'", "''") & "' and type ='ImageCustomization'")
        If qCustomInfoRs.Count = 1 Then
            If IsDBNull(qCustomInfoRs(0)("buyerPlacementPositionX")) Then
                Return New Rectangle(0, 0, 0, 0) ' no works ,but we just need it tu run for now
            End If
            ' Negative angles are shown as their positive equivalent, so -30 shows as 330.
            Dim angle As Double = qCustomInfoRs(0)("angleOfRotation")
            If angle < 0 Then
                rotateDegressTxt.Text = Round(360 + angle, 1).ToString
            Else
                rotateDegressTxt.Text = Round(angle, 1).ToString
            End If
            'whe design the postion We will face 3 problems.
            '1>the original bitmap orignalCustomImg within the autocuter @targetGraphics might difference from the buyer seen one
            '2> the autocutter window view will be ciriled using 150dpi for postion instance 
            'for the same image the showed in the windows form  might be scalled
            'totalWidthBuyerImgOri/width = totalWidthOrignalImgBuyer
            Dim offsetLeftx As Double = CDbl(qCustomInfoRs(0)("designPositionX")) - CDbl(qCustomInfoRs(0)("buyerPlacementPositionX"))
            Dim OffsetLefty As Double = CDbl(qCustomInfoRs(0)("designPositionY")) - CDbl(qCustomInfoRs(0)("buyerPlacementPositionY"))
            Dim totalWidthBuyerImg As Integer = CInt(CInt(qCustomInfoRs(0)("originalImgWidth")) * CDbl(qCustomInfoRs(0)("scaleX")))
            Dim totalHeightBuyerImg As Integer = CInt(CInt(qCustomInfoRs(0)("originalImgHeight")) * CDbl(qCustomInfoRs(0)("scaleY")))
            Dim scallingPercent As Double = 1  '等比例
            ' Ratio of the given width to the buyer's unscaled image width, used to map buyer
            ' pixels onto the image shown here.
            scallingPercent = width / CInt(qCustomInfoRs(0)("originalImgWidth"))
            ' The preview image is turned to match the buyer's scaled image whenever one is
            ' landscape and the other portrait.
            If totalWidthBuyerImg > totalHeightBuyerImg And customOrignalImgPe.Image.Height > customOrignalImgPe.Image.Width Then
                customOrignalImgPe.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            ElseIf totalWidthBuyerImg < totalHeightBuyerImg And customOrignalImgPe.Image.Height < customOrignalImgPe.Image.Width Then
                customOrignalImgPe.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            End If
            Dim intendedCropWidth As Double
            ' The crop width is the design width, shortened to whatever part of the image lies
            ' past the offset.
            If CDbl(qCustomInfoRs(0)("designWidth")) >= totalWidthBuyerImg - offsetLeftx Then
                ' 这个等于号一定要，不然出现发红的边缘
                intendedCropWidth = totalWidthBuyerImg - offsetLeftx
            Else
                intendedCropWidth = qCustomInfoRs(0)("designWidth")
            End If
            Dim intendedCropHeight As Double
            If CDbl(qCustomInfoRs(0)("designHeight")) >= totalHeightBuyerImg - OffsetLefty Then
                intendedCropHeight = totalHeightBuyerImg - OffsetLefty
            Else
                intendedCropHeight = qCustomInfoRs(0)("designHeight")
            End If

            ' Adjust the widht. The buyer see 1:1
            ' We have the corp image from the top left . The size would be designWidth and designHeight. test which 
            ' smaller 
            Dim reversedScallx As Double = 1 / qCustomInfoRs(0)("scaleX")
            Dim reversedScally As Double = 1 / qCustomInfoRs(0)("scaleY")
            buyerRotate = qCustomInfoRs(0)("angleOfRotation")
            Return New Rectangle(offsetLeftx * reversedScallx * scallingPercent, OffsetLefty * reversedScally * scallingPercent,
                                 intendedCropWidth * reversedScallx * scallingPercent, intendedCropHeight * reversedScally * scallingPercent)
        End If
        ' Rectangle is a structure, so Nothing here yields the all-zero rectangle.
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns a copy 20 px larger each way. The image sits at (20, 20) under grey top and left
    ''' bands that carry inch, half-inch and sixteenth-inch ruler ticks, and it is framed with
    ''' dashed red edges and diagonals.
    ''' </summary>
    Private Function addBoarderToImage(orignalImg As Bitmap, showBuyerCutLine As Boolean) As Bitmap
        Dim target As New Bitmap(orignalImg.Width + 20, orignalImg.Height + 20)
        Dim tmpG As Graphics = Graphics.FromImage(target)
        Dim pen As New Pen(Color.Red, 2)

        pen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Dim ystart = 20
        Dim xstart As Integer = 20

        Dim boarder As Integer = 20
        Dim topRec As New Rectangle(0, 0, target.Width, boarder) ' 最上面显示水平标尺
        Dim solidBrush1 As SolidBrush = New SolidBrush(Color.DimGray)
        tmpG.FillRectangle(solidBrush1, topRec)
        Dim leftRec As New Rectangle(0, 0, boarder, target.Height) ' 最右面显示竖向
        Dim solidBrush2 As SolidBrush = New SolidBrush(Color.DimGray)
        tmpG.FillRectangle(solidBrush2, leftRec)
        ' Highest resolution
        Dim dpiInerval As Integer = dpi
        ' Integer division of pixels by 150 gives the number of whole-inch ticks. These get the
        ' full 20 px length and the thickest pen.
        Dim widthPerInch As Integer = orignalImg.Width / dpiInerval
        Dim heightPerInch As Integer = orignalImg.Height / dpiInerval
        drawRuler(tmpG, 3, widthPerInch, heightPerInch, dpiInerval, xstart, ystart, boarder)

        ' Half-inch ticks every 75 px, 12 px long.
        Dim widthPerInch8 As Integer = orignalImg.Width / 75
        Dim heightPerInch8 As Integer = orignalImg.Height / 75
        drawRuler(tmpG, 2, widthPerInch8, heightPerInch8, 75, xstart, ystart, 12)
        ' Sixteenth-inch ticks every 9.375 px, 8 px long and thinnest.
        Dim widthPer1sixH As Integer = orignalImg.Width / (150 / 16)
        Dim heightPer1sixH As Integer = orignalImg.Height / (150 / 16)
        drawRuler(tmpG, 1, widthPer1sixH, heightPer1sixH, dpiInerval / 16, xstart, ystart, 8)
        tmpG.DrawImage(orignalImg, xstart, ystart, orignalImg.Width, orignalImg.Height)
        If showBuyerCutLine Then
            Dim penBuyer As New Pen(Color.Gold, 1)
            Dim penBuyer1 As New Pen(Color.GreenYellow, 1)
            Dim penBuyer2 As New Pen(Color.Magenta, 1)
            ' Unless the buyer rectangle is all zero, it is shifted into the bordered frame. It is
            ' then drawn three times, each ring 1 px inside the last, in gold, green-yellow and
            ' magenta.
            Dim xy = formatRec(orignalImg.Width, orignalImg.Height)
            ' When xy undifined, it is 0
            If xy.X = 0 And xy.Y = 0 And xy.Width = 0 And xy.Height = 0 Then
            Else
                xy.X = xy.X + (17 + adjustX) '  xystart x = 20 and draw
                xy.Y = xy.Y + (17 + adjustY)
                tmpG.DrawRectangle(penBuyer, xy)
                xy.X = xy.X + 1
                xy.Y = xy.Y + 1
                xy.Width = xy.Width - 2
                xy.Height = xy.Height - 2
                tmpG.DrawRectangle(penBuyer1, xy)
                xy.X = xy.X + 1
                xy.Y = xy.Y + 1
                xy.Width = xy.Width - 2
                xy.Height = xy.Height - 2
                tmpG.DrawRectangle(penBuyer2, xy)

            End If
        End If

        tmpG.DrawLine(pen, 0, 0, target.Width, 0) ' 上
        tmpG.DrawLine(pen, 0, 0, 0, target.Height) ' 左
        tmpG.DrawLine(pen, 0, target.Height, target.Width, target.Height) ' 下
        tmpG.DrawLine(pen, target.Width, ystart, target.Width, target.Height) ' 右面，竖线
        Dim pen1 As New Pen(Color.LightCoral, 1)
        pen1.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        tmpG.DrawLine(pen1, 0, 0, target.Width, target.Height) ' 最大的对角线  
        tmpG.DrawLine(pen1, target.Width, 0, 0, target.Height) ' 最大的反方向对角线  
        tmpG.ResetTransform()
        tmpG.Dispose()
        Return target
    End Function

    ''' <summary>
    ''' Draws Win + 1 vertical ticks along the top band and hin + 1 horizontal ticks down the left
    ''' band, each distance apart, starting at the margins.
    ''' </summary>
    Private Sub drawRuler(ByRef g As Graphics, brushWidth As Integer, Win As Integer, hin As Integer, distance As Single, marginLeft As Integer, margintop As Integer, linelen As Integer)
        Dim pen As New Pen(Color.Black, brushWidth)  '最上面的画最密的标尺
        For i As Integer = 0 To Win
            g.DrawLine(pen, marginLeft + i * distance, 0, marginLeft + i * distance, linelen)
        Next
        For j As Integer = 0 To hin
            g.DrawLine(pen, 0, margintop + j * distance, linelen, margintop + j * distance)
        Next
    End Sub

    ''' <summary>
    ''' The chosen preview background colour is saved to the user settings and applied at once.
    ''' </summary>
    Private Sub customBgSelectCpe_EditValueChanged(sender As Object, e As EventArgs) Handles customBgSelectCpe.EditValueChanged
        My.Settings.customOrignalBackgroundColor = customBgSelectCpe.Color
        customOrignalImgPe.BackColor = customBgSelectCpe.Color
    End Sub

    ''' <summary>
    ''' Pixels per inch for all inch and pixel conversions. Several expressions in this file use a
    ''' literal 150 instead, so the two must agree.
    ''' </summary>
    Private Const dpi As Integer = 150

    ''' <summary>
    ''' Renders the text as a 400 x 80 Code 128 barcode with no quiet-zone margin. An empty string
    ''' returns Nothing.
    ''' </summary>
    Private Function newbarcode(barcodeString As String) As Bitmap
        If barcodeString = "" Then
            Exit Function
        End If
        Dim myWriter = New ZXing.BarcodeWriter()
        myWriter.Format = ZXing.BarcodeFormat.CODE_128
        Dim options As ZXing.Common.EncodingOptions = New ZXing.Common.EncodingOptions With {
            .Width = 400,
            .Height = 80,
            .Margin = 0
        }
        myWriter.Options = options
        Dim myBitMap As Bitmap = myWriter.Write(barcodeString)
        Return myBitMap
    End Function

    ''' <summary>
    ''' Draws a 1800 x 110 label strip with the order id, an arrow, its barcode and a cut line at y
    ''' = 100. It saves the strip as a 150 dpi PNG to a fixed path, creating the folder first if
    ''' needed.
    ''' </summary>
    Private Sub customIdDesignCreateBtn_Click(sender As Object, e As EventArgs) Handles customIdDesignCreateBtn.Click

        Dim target As New Bitmap(1800, 110)
        Dim g As Graphics = Graphics.FromImage(target)
        Dim pen As New Pen(Color.DarkBlue, 4)
        Dim xCutlinestartP As Integer = 300
        Dim xCutlineEndp As Integer = 1200
        g.DrawString(oId & "↓", New Font("Arial", 55, FontStyle.Bold), System.Drawing.Brushes.Purple, 200, 0)
        g.DrawImage(newbarcode(oId), 500, 10)
        g.DrawLine(pen, xCutlinestartP, 100, xCutlineEndp, 100)
        g.ResetTransform()
        g.Dispose()
        If System.IO.Directory.Exists("D:\dtf") = False Then
            System.IO.Directory.CreateDirectory("D:\dtf")
        End If
        target.SetResolution(150, 150)
        target.Save("D:\dtf\temp.png")
        MsgBox("success")
    End Sub

    Private Sub customImgEditBtn_Click(sender As Object, e As EventArgs) Handles customImgEditBtn.Click
        ' take the custom's final history change.
        ' detail the picture follow the picture ,在这一点必须得有一个监听事件或者判断布尔属性，不然就会跟随所有图片变化！
        ' how to refresh the page ? first select a tab and then refresh the choosen one ,then design which is wide.
        transferToPs()
        '  启动script
    End Sub
End Class

' Runs the customer side of the image editor: it looks up customers through a JSON request, loads
' design images into a gallery, saves the approved designs as 150 dpi TIFF files, stores and
' reopens order ("formula") files, and lays every ordered copy out on one tall film image. These
' routines share form-level state: customerInfoDt, customerDesignFileFolder, folderPath,
' selectedItem, orderlist, filmWidth and totalPrintHeight. That shared state forces an order of
' calls: a customer must be loaded before anything is saved, and CalculateLength must run before
' the film image is built. Option Compare Text makes every "=" and "<>" string test here
' case-insensitive, including the "done" hint checks.
Option Compare Text
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.Mvvm.POCO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpellChecker.Parser
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Microsoft.Web.WebView2.Core
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Runtime.InteropServices
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository

Partial Public Class DtfImageEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when exactly one customer matches, after loading that customer. When
    ''' several match, it shows the selection panel and reaches the end of the function without a
    ''' Return, so it yields False by default and leaves errMsg unchanged. An empty keyword or a
    ''' false "status" also returns False, and errMsg carries the reason.
    ''' </summary>
    Function searchCustomer() As Boolean
        ' Clears the rows left from any earlier search so that an empty keyword leaves no stale
        ' matches for LoadCustomerInfo to find.
        customerInfoDt.Rows.Clear()
        Dim keyword As String

        keyword = customerInfoTxt.Text.Trim
        If keyword = "" Then
            errMsg = "Please type in key word!"
            Return False
        End If
        Dim requestJson As New Dictionary(Of String, String)
        requestJson.Add("action", "getCustomerInfo")
        requestJson.Add("keyword", keyword)
        Dim getInfo As New callaliaRequest.Getresponse
        getInfo = New callaliaRequest.Getresponse
        Dim sendrequest As New callaliaRequest
        getInfo = sendrequest.sendRequest(requestJson, "getCustomerInfo")
        Dim customerData As New Object()
        ' The response body is a JSON object with "status", plus "data" on success or "msg" on
        ' failure. It is held as Object, so the Item calls below are late-bound.
        customerData = CType(JsonConvert.DeserializeObject(getInfo.data), JObject)
        If customerData.item("status") = True Then
            ' The whole table is replaced here. LoadCustomerInfo selects from customerInfoDt, so
            ' this assignment must happen before it is called.
            customerInfoDt = JsonConvert.DeserializeObject(Of DataTable)(customerData.Item("data").ToString())

            If customerInfoDt.Rows.Count = 1 Then
                LoadCustomerInfo(customerInfoDt.Rows(0).Item("id"))
                Return True

            Else
                customInfoDgv.DataSource = customerInfoDt
                customerInfoPnl.Show()

            End If
        Else
            ' On failure the customer fields are blanked, but customerDesignFileFolder keeps its
            ' last value.
            customerFilepathTxt.Text = ""
            idtxt.Text = ""
            poTxt.Text = ""
            errMsg = customerData.item("msg").ToString
            Return False


        End If


    End Function

    ''' <summary>
    ''' Picks a customer from the multi-match list. A double-click outside a row or cell does
    ''' nothing.
    ''' </summary>
    Private Sub GridView2_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridView2.DoubleClick
        Dim ee As DevExpress.Utils.DXMouseEventArgs = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
        Dim View As GridView = TryCast(sender, GridView)
        Dim info As GridHitInfo = View.CalcHitInfo(ee.Location)
        If info.InRow OrElse info.InRowCell Then
            Dim colCaption As String = If(info.Column Is Nothing, "N/A", info.Column.FieldName)
            Dim id As Integer = GridView2.GetRowCellValue(info.RowHandle, "id")
            ' Has to run before the rows are cleared, because LoadCustomerInfo finds the customer
            ' in customerInfoDt by id.
            LoadCustomerInfo(id)

            customerInfoDt.Rows.Clear()
            customerInfoPnl.Hide()

        End If
    End Sub

    ''' <summary>
    ''' Fills the customer fields from the cached search table and makes sure the per-customer
    ''' design folder &lt;designFilePath&gt;\customer\&lt;id&gt; exists. Later saves, the open
    ''' dialog and the film output all build on that folder.
    ''' </summary>
    Private Sub LoadCustomerInfo(ByVal id As Integer)
        Dim customRows As DataRow()
        customRows = customerInfoDt.Select("id=" & id)

        If customRows.Count = 1 Then
            customerInfoTxt.Text = customRows(0).Item("name").ToString
            idtxt.Text = customRows(0).Item("id").ToString
            ' The PO defaults to the customer id. It later becomes the header barcode and the
            ' prefix of the output file name.
            poTxt.Text = idtxt.Text
            yGapTxt.Text = customRows(0).Item("yspace").ToString
            customerDesignFileFolder = My.Settings.designFilePath & "\customer\" & id
            If Not Directory.Exists(customerDesignFileFolder) Then
                Directory.CreateDirectory(customerDesignFileFolder)
            End If
            customerFilepathTxt.Text = customerDesignFileFolder


        Else
            MsgBox(" can not find any customer with id provided")

        End If


    End Sub

    Private Sub openFolderBtn_Click(sender As Object, e As EventArgs) Handles openFolderBtn.Click
        If customerDesignFileFolder = "" Then
            Exit Sub
        End If
        Process.Start("explorer.exe", customerDesignFileFolder)
    End Sub

    ''' <summary>
    ''' No action is attached here; selection is handled by the ItemClick handler below.
    ''' </summary>
    Private Sub GalleryControl1_Click(sender As Object, e As EventArgs) Handles GalleryControl1.Click

    End Sub
    ''' <summary>
    ''' Makes g the current selection and shows the height that keeps its aspect ratio at the
    ''' entered width. For example, a 3000×2000 px image has ratio 1.5, so width 10 gives height
    ''' 6.67. When nEditCb is checked it stops there and does not send the image to the designer.
    ''' </summary>
    Private Sub loadPicture(g As GalleryItem)

        selectedItem = g
        Dim singleImg As Image = g.Image

        ' Converts the text implicitly, so a non-numeric width throws here. calheight, by
        ' contrast, checks IsNumeric first.
        Dim width As Double = widthTxt.Text
        Dim ratio = singleImg.Width / singleImg.Height
        Dim height As Double = Math.Round(width / ratio, 2)
        hTxtLb.Text = height.ToString
        If nEditCb.Checked Then


            Return

        End If
        Dim newheight As Double = Math.Round(width / ratio, 2)
        DtfDesigner1.galleryItem = g
        DtfDesigner1.designImage = singleImg
        ' Passes the computed width and height to the designer together with fixed style values,
        ' then refreshes its viewer.
        DtfDesigner1.SetPrintStyle(0.2, 0.2, width, height, 12.5, 19)

        DtfDesigner1.setVeiwerImg()

    End Sub
    Private Sub GalleryControl1_Gallery_ItemClick(sender As Object, e As GalleryItemClickEventArgs) Handles GalleryControl1.ItemClick
        loadPicture(e.Item)

    End Sub
    ''' <summary>
    ''' Called with an edited bitmap. It marks the item finished with a green caption and the "done"
    ''' hint, and shows its size at 150 px per unit. For example, 1500×900 px becomes "width:10x6".
    ''' </summary>
    Sub revisedImg(ByRef g As GalleryItem, image As Bitmap)

        g.Image = image
        g.AppearanceCaption.Normal.ForeColor = Color.Green
        GalleryControl1.Update()
        Dim newWidth As Double = Math.Round(image.Width / 150, 2)
        Dim newHeight As Double = Math.Round(image.Height / 150, 2)
        g.Description = "width:" & newWidth & "x" & newHeight
        g.Hint = "done"
        widthTxt.Text = newWidth.ToString
        hTxtLb.Text = newHeight.ToString
        ' Save-all is enabled only when every gallery item already has a green caption. Any other
        ' color disables it again inside the loop.
        saveAllDesignBtn.Enabled = True

        For Each itm As GalleryItem In designImgList.Items

            If itm.AppearanceCaption.Normal.ForeColor <> Color.Green Then
                saveAllDesignBtn.Enabled = False

            End If

        Next
    End Sub

    ''' <summary>
    ''' Only items hinted "done" are reloaded, from the path in Tag. After saveAllDesignBtn has run,
    ''' Tag points to the saved TIFF rather than the first source file.
    ''' </summary>
    Private Sub reloadBtn_Click(sender As Object, e As EventArgs) Handles reloadBtn.Click
        'reload the original file for the selected item. This can fix any error for editing file.
        If designImgList.Items.Count = 0 Then
            Exit Sub

        End If
        If selectedItem.Hint = "done" Then


            If File.Exists(selectedItem.Tag.ToString) Then


                selectedItem.Caption = Path.GetFileName(selectedItem.Tag.ToString)
                Dim newimg As Image
                newimg = Image.FromFile(selectedItem.Tag.ToString)
                Dim info = "W:" & newimg.Height & " px. ,H:" & newimg.Width & " px."
                selectedItem.Description = info
                selectedItem.Image = newimg
                ' Clearing the hint returns the item to the unfinished state, so checkOrderReady
                ' will stop on it again.
                selectedItem.Hint = ""


            Else
                MsgBox("Path:" & selectedItem.Tag.ToString & vbCr & "The orignal Image file is removed or renamed. 原始图片被移走或者重命名，无法找到该图片", MsgBoxStyle.Critical)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Stops at the first item not hinted "done". It disables both add buttons, alerts the user and
    ''' opens that item for editing. Items checked before it are already turned green. Only when
    ''' every item is done are both buttons enabled.
    ''' </summary>
    Private Sub checkOrderReady()
        For Each sigleItem As GalleryItem In designImgList.Items
            If sigleItem.Hint <> "done" Then
                addToPriceList.Enabled = False
                addAllBtn.Enabled = False
                MsgBox("The selected picture not done the design yet! 选中的图片还未完成确认设计", MsgBoxStyle.Critical)
                loadPicture(sigleItem)

                Exit Sub
            Else
                sigleItem.AppearanceCaption.Normal.ForeColor = Color.Green

            End If


        Next

        addAllBtn.Enabled = True
        addToPriceList.Enabled = True

    End Sub

    ''' <summary>
    ''' Writes every gallery image to a folder named for today's date under the customer folder. It
    ''' also stores that folder in folderPath, which the formula dialog and the film output reuse.
    ''' </summary>
    Private Sub saveAllDesignBtn_Click(sender As Object, e As EventArgs) Handles saveAllDesignBtn.Click
        If customerDesignFileFolder = "" Then
            MsgBox("Please load customer information! Folder path is not available", MsgBoxStyle.Critical)
            Exit Sub

        End If
        folderPath = customerDesignFileFolder & "\" & DateTime.Now.ToString("MM_dd_yyyy") & "\"

        If Not Directory.Exists(folderPath) Then
            Directory.CreateDirectory(folderPath)
        End If

        ' Its outcome is not checked here. The loop below saves every item whether or not all are
        ' done.
        checkOrderReady()

        For Each design As GalleryItem In designImgList.Items


            Dim fileName = design.Caption
            ' Only the base name is kept and ".tif" is added, so two items with the same base name
            ' write to the same path and the later one overwrites the earlier.
            Dim newpath = folderPath & Path.GetFileNameWithoutExtension(fileName) & ".tif"
            design.Tag = newpath
            ' Copies the gallery image into a new Bitmap so the resolution can be set and the copy
            ' disposed without touching the image the gallery shows.
            Dim newImg As New Bitmap(design.Image)

            newImg.SetResolution(150, 150)

            newImg.Save(newpath, Imaging.ImageFormat.Tiff)

            newImg.Dispose()

            design.Caption = Path.GetFileName(newpath)

        Next

        addToPriceList.Enabled = True
        MsgBox("Design file saved.", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Writes a formula file that openFormula_Click reads in the same order: customer id, folder
    ''' path, PO, then the JSON of orderlist across the remaining text.
    ''' </summary>
    Private Sub saveFormulaBtn_Click(sender As Object, e As EventArgs) Handles saveFormulaBtn.Click
        If orderlist.Rows.Count <= 0 Then
            MsgBox("Please add designs to file list! 请把设计文件先添加到列表！", MsgBoxStyle.Critical)
            Exit Sub

        End If

        SaveFileDialog1.Filter = "MNS Files (*.mns*)|*.mns"
        If folderPath <> "" Then
            SaveFileDialog1.InitialDirectory = folderPath
        End If
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            Dim path = SaveFileDialog1.FileName
            ' The file is deleted first because the writer below is opened in append mode. Without
            ' the delete, an overwrite would add to the old content.
            If My.Computer.FileSystem.FileExists(path) Then
                My.Computer.FileSystem.DeleteFile(path)

            End If

            Dim inputJson = JsonConvert.SerializeObject(orderlist)
            Dim writeTextstream As StreamWriter
            writeTextstream = My.Computer.FileSystem.OpenTextFileWriter(path, True)
            writeTextstream.WriteLine(idtxt.Text)
            writeTextstream.WriteLine(folderPath)
            writeTextstream.WriteLine(poTxt.Text)
            writeTextstream.WriteLine(inputJson)
            writeTextstream.Close()
            MsgBox("Formula Saved", MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Converts each order row to pixels at 150 per unit and shrinks it to fit the film width and
    ''' the optional single-design height limit, writing the new sizes back into the row. It adds
    ''' each row's vertical footprint times its quantity to totalPrintHeight. It also sets
    ''' filmWidth, which generateImgBtn_Click uses as the image width.
    ''' </summary>
    Private Function CalculateLength() As Boolean
        totalPrintHeight = 0
        filmWidth = maxWidthTxt.Text * 150
        If orderlist.Rows.Count = 0 Then
            MsgBox("No files", MsgBoxStyle.Critical)
            Return False
        End If
        If idtxt.Text.Trim = "" Then
            MsgBox("User Id is reuqired!请选择客户", MsgBoxStyle.Critical)
            Return False
        End If


        Dim maxPrintWidth As Double = 0

        For Each row As DataRow In orderlist.Rows
            Dim path As String = row("path").ToString


            If File.Exists(path) = False Then
                MsgBox(path & " does not exist! 文件找不到", MsgBoxStyle.Information)
                Return False
            End If
            Dim pwidth As Double = row("printWidth") * 150
            Dim pheight As Double = row("printHeight") * 150
            Dim imageRatio As Double = Math.Round(pwidth / pheight, 3)
            row.Item("imageRatio") = imageRatio

            Dim singleHeight As Double = singleMaxHeightTxt.Text * 150
            ' A single-height of 0 means no height limit. For example, with film 20 (3000 px) a
            ' 24×12 row (3600×1800 px, ratio 2) becomes 20 wide with newheight 1500 px, that is
            ' printHeight 10.
            If pwidth > filmWidth Or (pheight > singleHeight And singleHeight <> 0) Then

                row.Item("printWidth") = Math.Round(filmWidth / 150, 2)
                ' newheight is in pixels, while printWidth and printHeight in the row stay in
                ' units. That is why both are divided by 150 separately.
                Dim newheight = Math.Round(filmWidth / imageRatio, 2)
                row.Item("printHeight") = Math.Round(newheight / 150, 2)
                ' If the film-fitted height still exceeds the limit, both sides are scaled by the
                ' limit/height ratio, and the row height is set to the limit exactly.
                If singleHeight / 150 < row.Item("printHeight") And Not singleHeight / 150 = 0 Then
                    Dim ratio = Math.Round(singleHeight / 150 / row.Item("printHeight"), 2)
                    row.Item("printWidth") = Math.Round(row.Item("printWidth") * ratio, 2)
                    row.Item("printHeight") = singleHeight / 150
                    newheight = Math.Round(newheight * ratio, 2)
                    pwidth = row.Item("printWidth") * 150

                End If
                pheight = newheight

            End If

            ' A portrait design that fits across the film is counted rotated, so its vertical
            ' footprint is its width. For example, 8×12 on a 20 film adds 1200 px, not 1800.
            ' generateImgBtn_Click applies the same rule when it draws.
            If pheight > pwidth And pheight <= filmWidth Then

                pheight = pwidth

                If pheight > maxPrintWidth Then
                    maxPrintWidth = row.Item("printWidth") * 150
                End If


            Else
                If pwidth > maxPrintWidth Then
                    maxPrintWidth = row.Item("printWidth") * 150

                End If

            End If

            ' maxPrintWidth is computed but not stored outside this function.
            totalPrintHeight += Math.Round(pheight * row.Item("quantity"))
        Next


        Return True

    End Function

    ''' <summary>
    ''' Builds a 1170×130 px strip at 150 dpi. It has an optional logo scaled to 100 px tall at the
    ''' left, four 50 px color blocks from x 200 to 400, a barcode of code from x 400 to 750, the
    ''' text centered in the 420 px after x 750, and a rule at y 100.
    ''' </summary>
    Function drawHeader(txt As String, code As String, logo As Boolean) As Image
        Dim width As Integer
        Dim height As Integer
        width = 780 * 150 / 100

        height = 130

        Dim headerPic As New Bitmap(width, height)
        headerPic.SetResolution(150, 150)
        Dim g As Graphics = Graphics.FromImage(headerPic)

        g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias

        'add logo
        If logo Then
            Dim logoWidth = CInt(My.Resources.aokpngPrint.Width / (My.Resources.aokpngPrint.Height / 100))
            g.DrawImage(My.Resources.aokpngPrint, 0, 0, logoWidth, 100)

        End If

        'add 4 color graph indicator print

        g.FillRectangle(New SolidBrush(Color.FromArgb(0, 160, 233)), New Rectangle(200, 10, 50, 81))
        g.FillRectangle(New SolidBrush(Color.FromArgb(228, 0, 127)), New Rectangle(250, 10, 50, 81))
        g.FillRectangle(New SolidBrush(Color.FromArgb(255, 254, 0)), New Rectangle(300, 10, 50, 81))
        g.FillRectangle(New SolidBrush(Color.FromArgb(34, 24, 21)), New Rectangle(350, 10, 50, 81))
        'Draw barcode

        Dim barcode1 As Image
        barcode1 = DtfDesigner1.Drawbarcode(code)
        g.DrawImage(barcode1, 400, 10, 350, 90)

        Dim fontSize = 50
        Dim font As New Font("Arial", fontSize)

        Dim size As SizeF = g.MeasureString(txt, font)
        Dim w As Double
        Dim h As Double
        w = size.Width
        h = size.Height
        ' Starts at 50 pt and drops one point at a time until the measured text fits within width
        ' − 750, which is 420 px.
        While w > width - 750
            fontSize -= 1
            font.Dispose()
            font = New Font("Arial", fontSize)
            size = g.MeasureString(txt, font)
            w = size.Width
            h = size.Height
        End While
        Dim printFont As New SolidBrush(Color.Black)
        g.DrawString(txt, font, printFont, CInt(750 + (width - 750 - w) / 2), CInt((height - h) / 2))

        font.Dispose()

        Dim p As Pen = New Pen(Color.Black, 2)
        g.DrawLine(p, 0, 100, width, 100)

        g.Dispose()
        Return headerPic


    End Function
    ''' <summary>
    ''' Builds one TIFF holding every ordered copy stacked vertically and centered on the film
    ''' width, saves it in folderPath as &lt;PO&gt;print.tif, then starts the program set in
    ''' photoshopPath with an -open argument for that file. CalculateLength runs first because it
    ''' sets filmWidth and totalPrintHeight and normalizes the row sizes used below.
    ''' </summary>
    Private Sub generateImgBtn_Click(sender As Object, e As EventArgs) Handles generateImgBtn.Click
        If CalculateLength() = False Then
            Exit Sub
        End If
        If folderPath Is Nothing Then
            folderPath = customerDesignFileFolder & "\" & DateTime.Now.ToString("MM_dd_yyyy") & "\"
            If Not Directory.Exists(folderPath) Then
                Directory.CreateDirectory(folderPath)
            End If

        Else
            If folderPath = "" Then
                folderPath = customerDesignFileFolder & "\" & DateTime.Now.ToString("MM_dd_yyyy") & "\"
                If Not Directory.Exists(folderPath) Then
                    Directory.CreateDirectory(folderPath)
                End If
            End If
        End If

        If yGapTxt.Text = "" Or Not IsNumeric(yGapTxt.Text) Then
            MsgBox("incorecct Y space typed!", MsgBoxStyle.Critical)

            Label12.ForeColor = Color.Red

            yGapTxt.Focus()
            Exit Sub
        Else
            Label12.ForeColor = Color.Black
        End If

        If maxWidthTxt.Text = "" Or Not IsNumeric(maxWidthTxt.Text) Then
            MsgBox("incorecct Film Width  typed!", MsgBoxStyle.Critical)
            Label6.ForeColor = Color.Red
            maxWidthTxt.Focus()
            Exit Sub
        Else

            Label6.ForeColor = Color.Black
        End If
        ' filmWidth was set from maxWidthTxt inside CalculateLength, which ran before the numeric
        ' check above.
        Dim lineWidth As Integer = filmWidth


        Dim quantity As Integer = 0
        ' quantity counts the 130 px per-design headers that will be drawn. When headers go on
        ' every copy it is the sum of quantities; otherwise it is one per row; it is 0 when file
        ' names are not printed.
        If printFileNameCb.Checked Then

            If onSingleDeisgnCb.Checked Then
                For Each row As DataRow In orderlist.Rows
                    quantity += CInt(row.Item("quantity"))
                Next
            Else
                quantity = orderlist.Rows.Count

            End If

        Else
            quantity = 0

        End If

        ' For example, a Y space of 0.2 gives a 30 px gap, and five copies in total add 150 px.
        Dim rowGap As Integer = yGapTxt.Text * 150

        Dim totalChecks As Integer
        totalChecks = 0
        For Each row As DataRow In orderlist.Rows
            totalChecks += CInt(row.Item("quantity"))
        Next
        Dim totalGaps As Integer = totalChecks * rowGap

        Dim headerPic As Image
        Dim headerHeight As Integer
        ' A checked headerCb means no top header; otherwise the customer name and PO header is
        ' drawn once at the top.
        If headerCb.Checked Then
            headerHeight = 0
        Else

            headerPic = drawHeader(customerInfoTxt.Text, poTxt.Text, valrodexLogoShowCb.Checked)
            headerHeight = headerPic.Height
        End If


        ' The canvas height is the sum of the footprints, the top header, the per-design headers
        ' and one gap after every copy. The draw loop below advances pointY by the same pieces.
        Dim height As Integer = totalPrintHeight + headerHeight + quantity * 130 + totalGaps

        Dim result As New Bitmap(lineWidth, height)
        Dim g As Graphics = Graphics.FromImage(result)


        result.SetResolution(150, 150)
        Dim pointY As Integer
        If headerCb.Checked Then
            pointY = 10
        Else
            g.DrawImage(headerPic, CInt((lineWidth - headerPic.Width) / 2), 0, headerPic.Width, headerPic.Height)
            pointY = headerPic.Height + 20
        End If

        For Each row As DataRow In orderlist.Rows

            Dim code As String
            If fileNameBardCodeCb.Checked Then
                code = row("fileName").ToString

            Else
                code = idtxt.Text

            End If

            If printFileNameCb.Checked And Not onSingleDeisgnCb.Checked Then

                Dim header = drawHeader(row("fileName").ToString, code, valrodexLogoShowCb.Checked)

                ' Per-row headers sit at x 50 and are followed by a gap. Per-copy headers further
                ' down get no gap of their own.
                g.DrawImage(header, 50, pointY, header.Width, header.Height)
                pointY += header.Height + rowGap

            End If
            Dim rowQuantity As Integer = row("quantity")

            For index = 0 To rowQuantity - 1
                Dim obj As Image

                If printFileNameCb.Checked And onSingleDeisgnCb.Checked Then
                    'draw header for each design 
                    Dim header As Image
                    header = drawHeader(row("fileName").ToString, code, valrodexLogoShowCb.Checked)
                    g.DrawImage(header, 50, pointY, header.Width, header.Height)
                    pointY += header.Height
                End If
                obj = Image.FromFile(row("path").ToString)
                Dim width As Integer
                Dim imgHeight As Integer

                ' Same rotation test as CalculateLength, now in units against the film width, so
                ' each drawn copy takes the vertical space that was counted for it.
                If CDbl(row("printHeight")) > CDbl(row("printWidth")) And CDbl(row("printHeight")) <= filmWidth / 150 Then
                    'need to rotate pic to save film 
                    imgHeight = CDbl(row("printWidth")) * 150

                    width = CDbl(row("printHeight")) * 150

                    obj.RotateFlip(RotateFlipType.Rotate90FlipNone)

                Else
                    width = CDbl(row("printWidth")) * 150
                    imgHeight = CDbl(row("printHeight")) * 150
                End If

                Dim pointX As Integer = (lineWidth - width) / 2
                g.DrawImage(obj, pointX, pointY, width, imgHeight)
                obj.Dispose()
                pointY += imgHeight + rowGap

            Next

        Next
        g.ResetTransform()
        g.Dispose()

        ' The name is the folder path plus the PO text, so an existing file with the same PO is
        ' replaced.
        Dim printFilePath As String = folderPath & poTxt.Text.Trim & "print" & ".tif"
        result.Save(printFilePath, Imaging.ImageFormat.Tiff)
        result.Dispose()

        Dim pshop = New Process
        pshop.StartInfo.FileName = My.Settings.photoshopPath
        pshop.StartInfo.Arguments = "-open """ & printFilePath & """"
        pshop.Start()



        MsgBox("save success. File Path: " & printFilePath, MsgBoxStyle.Information)

    End Sub
    ''' <summary>
    ''' Returns False at the first forbidden character found and True when none occurs; an empty
    ''' name passes.
    ''' </summary>
    Private Function ValidFileName(ByVal filename As String) As Boolean
        Dim ok As Boolean = True
        Dim invalidCharList As New List(Of String)
        invalidCharList.Add("^")
        invalidCharList.Add("<")
        invalidCharList.Add(">")
        invalidCharList.Add(";")
        invalidCharList.Add("|")
        invalidCharList.Add("'")
        invalidCharList.Add("/")
        invalidCharList.Add(",")
        invalidCharList.Add("\")
        invalidCharList.Add(":")
        invalidCharList.Add("=")
        invalidCharList.Add("?")
        invalidCharList.Add("""")
        invalidCharList.Add("*")

        For intI As Integer = 0 To invalidCharList.Count - 1
            If filename.Contains(invalidCharList(intI)) Then
                ok = False
                Exit For

            End If

        Next
        Return ok


    End Function

    ''' <summary>
    ''' Restores an order from a formula file. The first line is treated as the search keyword, so
    ''' the customer must resolve to exactly one match, or loading stops with an error. The next
    ''' lines restore folderPath, the PO, and the JSON order table, which rebuilds the gallery row
    ''' by row.
    ''' </summary>
    Private Sub openFormula_Click(sender As Object, e As EventArgs) Handles openFormula.Click
        Dim open As New OpenFileDialog

        open.Multiselect = False
        open.InitialDirectory = customerDesignFileFolder

        open.Title = "Please select formula file 请选择一个配方文件"
        open.Filter = "MnsFile (*.MNS)|*.mns"

        If open.ShowDialog = DialogResult.OK Then


            Dim readTextstream As System.IO.StreamReader

            readTextstream = My.Computer.FileSystem.OpenTextFileReader(open.FileName)

            customerInfoTxt.Text = readTextstream.ReadLine
            Dim searchResult As Boolean
            ' searchCustomer overwrites poTxt with the customer id, so the PO from the file is
            ' read only after it.
            searchResult = searchCustomer()
            If searchResult = False Then
                readTextstream.Close()
                MsgBox("Customer Id does not exist! 客户ID不存在", MsgBoxStyle.Critical)
                Exit Sub
            End If

            folderPath = readTextstream.ReadLine
            poTxt.Text = readTextstream.ReadLine

            Dim message As String = readTextstream.ReadToEnd()
            orderlist = JsonConvert.DeserializeObject(Of DataTable)(message)
            designImgList.Items.Clear()

            GridControl1.DataSource = orderlist

            Dim count As Integer

            For Each row As DataRow In orderlist.Rows

                Dim fileType = Path.GetExtension(row("path").ToString)

                ' Each row is added back to the gallery from its stored path, with its extension
                ' passed as the file type.
                addImgToList(fileType, row("path").ToString(), "in", "")

                count += 1
            Next
            readTextstream.Close()
            readTextstream.Dispose()
            MsgBox(count & " Files Added.", MsgBoxStyle.Information)

        End If


    End Sub

    ''' <summary>
    ''' Enter starts a search. A multi-match result also returns False, so errMsg is shown even
    ''' while the selection panel opens.
    ''' </summary>
    Private Sub customerInfoTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles customerInfoTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim result As Boolean = searchCustomer()
            If result = False Then
                MsgBox(errMsg, MsgBoxStyle.Critical)
            End If
        End If
    End Sub

    ''' <summary>
    ''' selectedItem still refers to the removed item afterwards, so calheight keeps using its
    ''' image.
    ''' </summary>
    Private Sub deleteBtn_Click(sender As Object, e As EventArgs) Handles deleteBtn.Click
        designImgList.Items.Remove(selectedItem)
        calheight()
    End Sub

    Private Sub widthTxt_EditValueChanged(sender As Object, e As EventArgs) Handles widthTxt.EditValueChanged
        calheight()
    End Sub
    ''' <summary>
    ''' Recomputes the height label from the entered width and the selected image's aspect ratio. It
    ''' blanks the label when nothing is selected or the width is not numeric.
    ''' </summary>
    Private Sub calheight()

        If selectedItem Is Nothing Then
            hTxtLb.Text = ""
            Exit Sub
        End If
        If Not IsNumeric(widthTxt.Text) Then
            hTxtLb.Text = ""
            Exit Sub
        End If


        Dim width As Double = widthTxt.Text

        Dim ratio = selectedItem.Image.Width / selectedItem.Image.Height

        Dim height As Double = Math.Round(width / ratio, 2)
        hTxtLb.Text = height.ToString

    End Sub


End Class

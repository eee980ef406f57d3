' Loads design files into a gallery group and builds a print-order table from selected gallery
' items, with sizes given in inches. Files picked one by one or unpacked from a zip go to
' addImgToList, which turns raster images, PDF pages and PSD/PSB files into bitmaps and passes
' each to addImg. addImg can trim transparency, gives the item a unique caption and stores its
' path, or a per-page PDF key, in Tag. Tag is the item's identity: the duplicate checks, the
' double-click viewer and the order row's "path" column all read it. Option Compare Text makes `=`
' and Select Case string tests case-insensitive, so ".PDF" matches ".pdf".
Option Compare Text
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.Gallery
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Net
Imports Spire.Pdf
Imports Spire.Pdf.Graphics
Imports System.Drawing.Imaging

Partial Public Class DtfImageEditor
    Inherits System.Windows.Forms.Form

    Friend WithEvents poTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents yGapTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents DeleteRowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fileNameBardCodeCb As CheckBox
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents rtpCb As CheckBox
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pasteUrlImgBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents nEditCb As CheckBox
    Friend WithEvents headerCb As CheckBox
    Friend WithEvents previewBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents customBgSelectCpe As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents addAllBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ttCheck As CheckBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents singleMaxHeightTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents imgLoadingPnl As DevExpress.XtraWaitForm.ProgressPanel


    Private Sub pathTxt_EditValueChanged(sender As Object, e As EventArgs) Handles pathTxt.EditValueChanged

    End Sub

    ''' <summary>
    ''' Lets the user pick several files, skips any whose Tag key is already in the gallery, adds
    ''' the rest and reports how many were added. The unit chosen here decides whether gallery
    ''' descriptions show pixels or inches.
    ''' </summary>
    Private Sub loadImgBtn_Click(sender As Object, e As EventArgs) Handles loadImgBtn.Click
        Dim dialog As New OpenFileDialog
        dialog.Multiselect = True
        dialog.Title = "Please select Deisgins 请选择设计，允许多选"
        dialog.Filter = "Images (*.BMP;*.JPG;*.JPEG;*.PNG;*.TIF;*.TIFF;*.GIF;*.pdf;*.psd;*.psb)|*.BMP;*.JPG;*.JPEG;*.PNG;*.TIF;*.TIFF;*.GIF;*.PDF;*.PSD;*.PSB"
        ' The panel is shown before the dialog opens and hidden after the Try block, so it also
        ' disappears when loading fails.
        imgLoadingPnl.Visible = True
        Dim okFileC = 0
        Try
            If dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim fileCount = 1
                ' Uses the folder of the first selected file.
                pathTxt.Text = Path.GetDirectoryName(dialog.FileName)
                Dim unit As String
                If rtpCb.Checked Then
                    unit = "in"
                Else
                    unit = "px"
                End If

                For Each imgfile In dialog.FileNames
                    imgLoadingPnl.Text = "Loading " & fileCount & "/" & dialog.FileNames.Count & " Images."
                    ' Loading runs on the UI thread, so DoEvents lets the progress text repaint
                    ' between files.
                    My.Application.DoEvents()
                    Dim isExist = False
                    Dim Extension = Path.GetExtension(imgfile)
                    Select Case Extension
                        Case ".pdf"
                            Dim pdfDcoument As New PdfDocument
                            pdfDcoument.LoadFromFile(imgfile)
                            For j As Integer = 0 To pdfDcoument.Pages.Count - 1
                                For Each item As GalleryItem In designImgList.Items
                                    ' Page keys drop ".pdf" and append the page index, so
                                    ' "C:\d\a.pdf" page 0 becomes "C:\d\a0.pdf", the same key
                                    ' addImgToList writes into Tag.
                                    Dim pdffilePath = imgfile.Replace(".pdf", "") & j & ".pdf"
                                    If item.Tag.ToString = pdffilePath Then
                                        isExist = True
                                        Exit For
                                    End If
                                Next
                                If isExist Then Continue For
                                addImgToList(Extension, imgfile, unit, "")

                                okFileC = okFileC + 1
                            Next
                            pdfDcoument.Close()
                            Exit Select
                        Case Else
                            For Each item As GalleryItem In designImgList.Items
                                If item.Tag.ToString = imgfile Then
                                    isExist = True
                                    Exit For
                                End If
                            Next
                            ' Continue For here moves on to the next selected file without adding
                            ' or counting the current one.
                            If isExist Then Continue For
                            addImgToList(Extension, imgfile, unit, "")
                            okFileC = okFileC + 1
                            Exit Select
                    End Select

                    fileCount = fileCount + 1
                Next
                ' The readiness check runs only in inch mode, where items are marked "done".
                If rtpCb.Checked Then
                    checkOrderReady()
                End If
                saveAllDesignBtn.Enabled = False
                MsgBox(okFileC & " Files added", vbInformation)
            End If
        Catch ex As Exception
            MsgBox("Not a valid image file.")
        End Try
        imgLoadingPnl.Visible = False
    End Sub
    ''' <summary>
    ''' Turns one file into one or more bitmaps, chosen by extension, and hands each to addImg with
    ''' the same unit. Only the raster branch forwards the tip text.
    ''' </summary>
    Private Sub addImgToList(Extension As String, filePath As String, unit As String, tip As String)
        Select Case Extension
            Case ".pdf"
                Dim pdfDcoument As New PdfDocument
                pdfDcoument.LoadFromFile(filePath)
                ' When there are more than three pages, the user is warned and the page count is
                ' set to 3 before the page loop reads it.
                If pdfDcoument.Pages.Count > 3 Then
                    MsgBox("This PDF contains " & pdfDcoument.Pages.Count & " pages ,but our softwar limits maxinum import 3 pages 该PDF文件包含 " & pdfDcoument.Pages.Count & " 张图片，但是我们的软件限制最多导入3张", MsgBoxStyle.Critical)
                    pdfDcoument.Pages.Count = 3
                End If
                For j As Integer = 0 To pdfDcoument.Pages.Count - 1
                    ' Renders page j as a bitmap at dpi in both directions. That resolution later
                    ' turns pixel sizes into inches.
                    Dim pageImage = pdfDcoument.SaveAsImage(j, PdfImageType.Bitmap, dpi, dpi)
                    Dim pdffilePath = filePath.Replace(".pdf", "") & j & ".pdf"
                    addImg(pdffilePath, pageImage, unit, "")
                Next
                pdfDcoument.Close()
            ' PSD and PSB take the same path: a read-only Aspose.PSD load, then conversion to a
            ' Bitmap inside Using, so the PsdImage is released once the bitmap exists.
            Case ".psd"
                Dim fp As String = filePath
                Dim sl As Aspose.PSD.ImageLoadOptions.PsdLoadOptions = New Aspose.PSD.ImageLoadOptions.PsdLoadOptions()
                sl.ReadOnlyMode = True
                Using psdImage As Aspose.PSD.FileFormats.Psd.PsdImage = CType(Aspose.PSD.Image.Load(fp, sl), Aspose.PSD.FileFormats.Psd.PsdImage)
                    Dim bmp As System.Drawing.Bitmap = psdImage.ToBitmap()
                    addImg(filePath, bmp, unit, "")
                End Using
            Case ".psb"
                Dim fp As String = filePath
                Dim sl As Aspose.PSD.ImageLoadOptions.PsdLoadOptions = New Aspose.PSD.ImageLoadOptions.PsdLoadOptions()
                sl.ReadOnlyMode = True
                Using psdImage As Aspose.PSD.FileFormats.Psd.PsdImage = CType(Aspose.PSD.Image.Load(fp, sl), Aspose.PSD.FileFormats.Psd.PsdImage)
                    Dim bmp As System.Drawing.Bitmap = psdImage.ToBitmap()
                    addImg(filePath, bmp, unit, "")
                End Using
            Case Else

                ' Image.FromFile keeps the file open until the image is disposed. Copying to a new
                ' Bitmap and disposing the original releases the file while keeping the pixels.
                Dim oimg As System.Drawing.Image = System.Drawing.Image.FromFile(filePath)

                Dim clonebm As New System.Drawing.Bitmap(oimg)

                ' Copies the source DPI onto the copy, because the inch sizes in addImg and addRow
                ' divide pixel size by this resolution.
                clonebm.SetResolution(oimg.HorizontalResolution, oimg.VerticalResolution)
                oimg.Dispose()
                addImg(filePath, clonebm, unit, tip)
        End Select
    End Sub
    ''' <summary>
    ''' Builds a gallery item for one bitmap, sets its caption, description and optional tooltip,
    ''' and stores filePath in Tag.
    ''' </summary>
    Private Sub addImg(filePath As String, oimg As System.Drawing.Image, unit As String, tip As String)
        Dim img As System.Drawing.Image
        If ttCheck.Checked Then
            ' With transparency trimming on, the cropped image is written back to filePath in PNG
            ' format, whatever the extension of the path.
            Dim toRemove = cropImageRemoveTransparentParts(oimg)
            img = toRemove
            img.Save(filePath, System.Drawing.Imaging.ImageFormat.Png)
        Else
            img = oimg
        End If
        Dim filename = Path.GetFileName(filePath)
        Dim justName = Path.GetFileNameWithoutExtension(filePath)
        Dim ext = Path.GetExtension(filePath)
        Dim gi As New GalleryItem
        gi.Image = img
        ' A caption already in the gallery, compared without regard to case, gets "_1" before the
        ' extension, so "logo.png" becomes "logo_1.png".
        For Each item As GalleryItem In designImgList.Items
            If item.Caption = filename Then
                filename = justName & "_" & "1" & ext
            End If
        Next
        gi.Caption = filename

        Dim Dimensions As String
        ' Pixel mode shows for example "W:1200 px. ,H:800 px.". Inch mode divides pixels by DPI
        ' and rounds to 2 places, so 3750 px at 300 DPI gives 12.5, and it also turns the caption
        ' green with Hint "done".
        If unit = "px" Then
            Dimensions = "W:" & img.Width & " px. ,H:" & img.Height & " px."
            gi.Hint = ""
        ElseIf unit = "in" Then
            Dim bWidth = Math.Round(img.Width / img.HorizontalResolution, 2)
            Dim bHeight = Math.Round(img.Height / img.VerticalResolution, 2)
            Dimensions = "width:" & bWidth & "x" & bHeight

            gi.AppearanceCaption.Normal.ForeColor = Color.Green
            gi.Hint = "done"
        End If
        ' The tooltip is attached only when tip text is supplied.
        If Not tip = "" Then
            Dim superToolTip1 As New DevExpress.Utils.SuperToolTip()
            Dim superToolTipSetupArgs1 As New DevExpress.Utils.SuperToolTipSetupArgs()
            superToolTipSetupArgs1.Title.Text = "From Text Message"
            superToolTipSetupArgs1.Contents.Text = tip
            superToolTipSetupArgs1.ShowFooterSeparator = True
            superToolTip1.Setup(superToolTipSetupArgs1)
            gi.SuperTip = superToolTip1
        End If
        gi.Description = Dimensions
        gi.Tag = filePath
        designImgList.Items.Add(gi)
    End Sub
    ''' <summary>
    ''' Sets up the gallery and order table before any other handler uses them, then checks the
    ''' customer design folder setting.
    ''' </summary>
    Private Sub DtfImageEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Forces TLS 1.2 for ServicePointManager-based web requests made by the process.
        ServicePointManager.Expect100Continue = True
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        GalleryControl1.Gallery.AllowHoverImages = True
        GalleryControl1.Gallery.ImageSize = New Size(50, 50)
        ' Hovered thumbnails grow to a dpi-by-dpi square, while normal thumbnails are 50x50.
        GalleryControl1.Gallery.HoverImageSize = New Size(dpi, dpi)
        GalleryControl1.Gallery.ShowGroupCaption = True
        GalleryControl1.Gallery.ShowItemText = True
        customerInfoDt = New DataTable
        designImgList = New GalleryItemGroup

        designImgList.Caption = "Designs"
        GalleryControl1.Gallery.Groups.Add(designImgList)

        ' addRow fills every column except subLength. printWidth and printHeight are inches.
        orderlist = New DataTable
        orderlist.Columns.Add("fileName")
        orderlist.Columns.Add("printWidth", GetType(Double))
        orderlist.Columns.Add("printHeight", GetType(Double))
        orderlist.Columns.Add("quantity", GetType(Int32))
        orderlist.Columns.Add("subLength", GetType(Double))
        orderlist.Columns.Add("rotate", GetType(Int32))
        orderlist.Columns.Add("path")

        orderlist.Columns.Add("imageRatio", GetType(Double))

        GridControl1.DataSource = orderlist

        customInfoDgv.DataSource = customerInfoDt

        ' A missing setting or folder only warns. The setup above has already run, so the form
        ' still works.
        If My.Settings.designFilePath = "" Then
            MsgBox("Please set up the customer design folder path!", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim customerFilePath = My.Settings.designFilePath & "\customer"
        If Not Directory.Exists(customerFilePath) Then
            MsgBox("Please set up the customer design folder path!", MsgBoxStyle.Critical)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Restores default entry values, a 12.5 width and quantity 1, and clears the gallery, order
    ''' rows and selection.
    ''' </summary>
    Private Sub resetForm()
        idtxt.Text = ""
        customerInfoTxt.Text = ""
        designImgList.Items.Clear()
        orderlist.Rows.Clear()
        widthTxt.Text = "12.5"
        qtyTxt.Text = "1"
        selectedItem = Nothing
        maxWidthTxt.Text = "12.5"

        valrodexLogoShowCb.Checked = True
        fileNameBardCodeCb.Checked = False
        printFileNameCb.Checked = False
        onSingleDeisgnCb.Checked = False
        rtpCb.Checked = False
    End Sub

    Private Sub GalleryControl1_Gallery_ItemDoubleClick(sender As Object, e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles GalleryControl1.ItemDoubleClick
        Dim iv As New imageViewer
        ' Opens the file named by the item's Tag. Image.FromStream needs the stream to stay open
        ' while the image is in use.
        Dim fs As New FileStream(e.Item.Tag.ToString, FileMode.Open, IO.FileAccess.Read)
        Dim viewImage As Image = Image.FromStream(fs)
        iv.PictureEdit1.Image = viewImage
        ' Shows the image against the chosen background colour, so transparent areas can be judged
        ' against it.
        iv.PictureEdit1.BackColor = customBgSelectCpe.Color
        iv.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clears only the gallery. Order rows and their stored paths stay.
    ''' </summary>
    Private Sub clearBtn_Click(sender As Object, e As EventArgs) Handles clearBtn.Click
        designImgList.Items.Clear()
    End Sub
    Private Sub addToPriceList_Click(sender As Object, e As EventArgs) Handles addToPriceList.Click
        ' Needs a selected gallery item. CInt throws on non-numeric quantity text and rounds
        ' decimals, so "2.6" becomes 3.
        If selectedItem Is Nothing Then
            MsgBox("Please select a image! 请选择图片", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim qty As Integer = CInt(qtyTxt.Text)
        addRow(selectedItem, qty)

    End Sub
    ''' <summary>
    ''' Adds one order row from a gallery item, with print size in inches taken from pixels and DPI.
    ''' For example, 3750x2500 px at 300 DPI gives 12.5 x 8.33 in, ratio 1.5, rotate 0. Afterwards
    ''' the quantity box goes back to 1.
    ''' </summary>
    Private Function addRow(gi As GalleryItem, qty As Integer)
        Dim newR As DataRow = orderlist.NewRow

        newR.Item("fileName") = Path.GetFileNameWithoutExtension(gi.Caption)
        newR.Item("path") = gi.Tag
        newR.Item("quantity") = qty
        Dim bWidth As Double = gi.Image.Width / gi.Image.HorizontalResolution
        Dim bHeight As Double = gi.Image.Height / gi.Image.VerticalResolution
        newR.Item("rotate") = 0
        newR.Item("imageRatio") = Math.Round(bWidth / bHeight, 2)

        newR.Item("printWidth") = Math.Round(bWidth, 2)
        newR.Item("printHeight") = Math.Round(bHeight, 2)
        qtyTxt.Text = "1"
        orderlist.Rows.Add(newR)
    End Function

    ''' <summary>
    ''' Unpacks a chosen zip into a fixed folder and adds each entry to the gallery in pixel units.
    ''' Files already present there are reused, not overwritten.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim dialog As New OpenFileDialog
        dialog.Multiselect = True
        dialog.Title = "Please select ziped Deisgins 请选择一个图片压缩文件"

        dialog.Filter = "ZipFile (*.ZIP)|*.zip"

        Dim dirPath = "d:/dtf/email"
        pathTxt.Text = dirPath
        Dim okFileC = 0
        If dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim zf = System.IO.Compression.ZipFile.Open(dialog.FileName, System.IO.Compression.ZipArchiveMode.Read)
            Directory.CreateDirectory(dirPath)
            Dim baseFullPath = Path.GetFullPath(dirPath)
            ' The trailing separator stops a sibling such as "d:\dtf\email2\x" from passing the
            ' prefix test below.
            If Not baseFullPath.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
                baseFullPath = baseFullPath & Path.DirectorySeparatorChar
            End If
            For Each entry In zf.Entries
                Dim newFilePath = Path.GetFullPath(Path.Combine(dirPath, entry.FullName))
                ' Entries whose resolved path leaves the target folder, for example through "..\",
                ' are skipped.
                If Not newFilePath.StartsWith(baseFullPath, StringComparison.OrdinalIgnoreCase) Then
                    Continue For
                End If
                If Not IO.File.Exists(newFilePath) Then
                    System.IO.Compression.ZipFileExtensions.ExtractToFile(entry, newFilePath)
                End If
                Dim fs As New FileStream(newFilePath, FileMode.Open, IO.FileAccess.Read)
                Dim entryImage As Image = Image.FromStream(fs)
                Dim ext = Path.GetExtension(newFilePath)
                addImgToList(ext, newFilePath, "px", "")
            Next
        End If
    End Sub

    ''' <summary>
    ''' Clears the order table only, leaving the gallery intact.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        orderlist.Rows.Clear()
    End Sub

    Private Sub searchCustomerBtn_Click(sender As Object, e As EventArgs) Handles searchCustomerBtn.Click
        ' searchCustomer reports success as a Boolean. On False, errMsg is shown as the error
        ' text.
        Dim gotPd = searchCustomer()
        If Not gotPd Then
            MsgBox(errMsg, MsgBoxStyle.Critical)
            Exit Sub
        End If
    End Sub
End Class

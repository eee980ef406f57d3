' Stacks TIFF design images vertically into one TIFF for printing, then moves the source files
' into an archive. Design files are loaded into a shared DataTable. Its select flags, and its
' lengths and widths in inches, drive the grid, the running-total labels and the combine step.
' getMaxPrintLength reads a length limit in inches that caps each combination. A remote check for
' orders with unfinished designs can block output. A successful combine keeps the chosen rows in
' selectedRows and enables the move button, which moves exactly those files into a dated archive
' folder. Option Compare Text makes string comparisons here, such as the design-path equality
' check, case-insensitive.
Option Compare Text
Imports System.IO
Imports Kaliko.ImageLibrary
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class ImageCombiner
    ''' <summary>
    ''' Filled by validatePartialDesign with the server's list of order IDs whose designs are only
    ''' partly done, so the caller can show them in its error message.
    ''' </summary>
    Dim PartialDesignedorderIds As String
    ''' <summary>
    ''' Backing table for the grid, one row per TIFF file. Its columns are created in
    ''' ImageCombiner_Shown. It is replaced by a sorted copy after each load, so code must not hold
    ''' on to an older reference.
    ''' </summary>
    Dim fileListDt As New DataTable
    ''' <summary>
    ''' Captured once when the form is created, converted to the Pacific time zone, and used to name
    ''' the dated output and archive folders.
    ''' </summary>
    Dim dt As Date = TimeZoneInfo.ConvertTime(System.DateTime.Now, TimeZoneInfo.FindSystemTimeZoneById("Pacific Standard Time"))
    Dim ouputPath As String
    ''' <summary>
    ''' Pixels per inch used to turn the inch limit into a pixel height when combining.
    ''' </summary>
    Const dpi As Integer = 150

    ''' <summary>
    ''' Rows included in the last successful combine. moveBtn_Click archives exactly these rows, and
    ''' it is reset to Nothing after a reload or an archive so the same files cannot be moved twice.
    ''' </summary>
    Private selectedRows As DataRow()
    ''' <summary>
    ''' Length limit in inches, set only by getMaxPrintLength. It is reset to 0 whenever validation
    ''' fails.
    ''' </summary>
    Private maxCombinelength As Integer = 0

    ''' <summary>
    ''' Combines the TIFFs of the process folder into output.tif inside that same folder, after the
    ''' length and partial-design checks pass.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If getMaxPrintLength() = False Then
            Return
        End If
        If Me.validatePartialDesign = False Then
            MsgBox("Ouput faild since Order IDs: " + Me.PartialDesignedorderIds + " has not done the designs yet" + vbCr + vbCr + "这些订单号: " + Me.PartialDesignedorderIds + "只完成了部分设计图，导出失败！", MsgBoxStyle.Critical)
            Return
        End If

        Dim folderPath As String = folderPathTxt.Text.Trim

        If Not Directory.Exists(folderPath) Then
            MsgBox("Process folder path does not exist!处理的文件夹路径不存在，请检查路径设置", MsgBoxStyle.Critical)
            Return
        End If

        ' The result is written into the folder being scanned, which is why the measuring loop
        ' skips any file with "output" in its name.
        Dim filePath As String = folderPath + "\output.tif"

        Label2.Visible = True
        ' Lets the form repaint so the busy label shows before the blocking image work starts.
        My.Application.DoEvents()
        Dim totalHeight As Integer = 0
        Dim maxWidth As Integer = 0

        ' Measuring pass. It adds up pixel heights and keeps the widest width, stopping at the
        ' first file whose height would push the running total past maxCombinelength.
        For Each s As String In Directory.GetFiles(folderPath, "*.tif", SearchOption.AllDirectories)

            If InStr(Path.GetFileName(s), "output", vbTextCompare) <> 0 Then
                Continue For
            End If
            Dim image As Image = Image.FromStream(File.OpenRead(s), False, False)

            If totalHeight + image.Height > maxCombinelength Then
                Exit For
            End If
            totalHeight += image.Height

            If image.Width > maxWidth Then
                maxWidth = image.Width
            End If
        Next
        ' Zero height means no file was measured: either the folder had no TIFFs, or the first one
        ' alone was over the limit.
        If totalHeight = 0 Then
            MsgBox("No eligible files found 没有找到任何符合条件的文件！", MsgBoxStyle.Critical)
            Return
        End If


        ' The canvas is as wide as the widest image and as tall as the measured heights added
        ' together.
        Dim size As Size = New Size(maxWidth, totalHeight)
        Dim final As KalikoImage = New KalikoImage(size)

        'DPI设置为150
        final.VerticalResolution = 150
        final.HorizontalResolution = 150

        Dim currentHeight As Integer = 0

        ' Drawing pass over the top folder only, in file-name order. Each image is placed just
        ' below the previous one.
        For Each s As String In Directory.GetFiles(folderPath, "*.tif", SearchOption.TopDirectoryOnly).OrderBy(Function(d) New FileInfo(d).Name).ToArray
            Dim img As KalikoImage = New KalikoImage(s)
            'Adjust the X coordinates for CenterIsGood
            Dim x As Integer = (maxWidth - img.Width) / 2
            final.BlitImage(img, x, currentHeight)
            currentHeight += img.Height

        Next

        Dim ms1 = New System.IO.MemoryStream()
        final.SaveImage(filePath, Imaging.ImageFormat.Tiff, True)

        ' If a configured external program exists, it is launched with -open and the quoted output
        ' path.
        If My.Settings.photoshopPath <> "" Then
            If File.Exists(My.Settings.photoshopPath) Then
                Dim process As New Process
                process.StartInfo.FileName = My.Settings.photoshopPath
                process.StartInfo.Arguments = "-open """ & filePath & """"
                process.Start()
            End If
        End If
        My.Computer.Clipboard.SetText(filePath)
        MsgBox("导出成功！ 文件路径已经复制到剪贴板", MsgBoxStyle.Information)
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Asks the server for orders whose designs are only partly done. It returns False, and stores
    ''' the IDs, when the response's status is true; otherwise it clears the IDs and returns True.
    ''' Callers treat False as "block output".
    ''' </summary>
    Private Function validatePartialDesign() As Boolean
        Dim getmyParas As Dictionary(Of String, String) = New Dictionary(Of String, String)
        getmyParas.Add("action", "getPartialDesignedOrders")
        Dim myresponse As callaliaRequest.Getresponse = New callaliaRequest.Getresponse

        Dim myrequest = New callaliaRequest()
        myresponse = myrequest.sendRequest(getmyParas, "getPartialDesignedOrders")
        Dim result As New Object
        ' The response's data string is parsed as a JSON object holding a status flag and a data
        ' payload.
        result = CType(JsonConvert.DeserializeObject(myresponse.data), JObject)
        If result.item("status") = True Then
            PartialDesignedorderIds = result.item("data").ToString
            Return False
        Else
            PartialDesignedorderIds = ""
            Return True
        End If

    End Function
    ''' <summary>
    ''' Fills the design path from settings and applies the saved preview background color.
    ''' </summary>
    Private Sub ImageCombiner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        designPathTxt.Text = My.Settings.designFilePath + "\Designs"
        customBgSelectCpe.Color = My.Settings.customOrignalBackgroundColor
        previewImgPb.BackColor = customBgSelectCpe.Color
    End Sub

    ''' <summary>
    ''' Opens the Designs folder under the configured design root in Explorer, after checking that
    ''' the setting is set and the folder exists.
    ''' </summary>
    Private Sub designPathTxt_DoubleClick(sender As Object, e As EventArgs) Handles designPathTxt.DoubleClick
        If My.Settings.designFilePath = "" Then
            MsgBox("Design folder path is empty! 请设置存储设计的路径", MsgBoxStyle.OkOnly)
            Return
        End If
        If Not Directory.Exists(My.Settings.designFilePath + "\Designs") Then
            MsgBox("Design folder path does not exist! 保存设计的文件夹不存在，请检查路径设置", MsgBoxStyle.OkOnly)
            Return
        End If
        Process.Start(My.Settings.designFilePath + "\Designs")
    End Sub

    ''' <summary>
    ''' Reloads the grid from every TIFF under the design folder, including subfolders. It
    ''' pre-selects files in name order while their added length stays within the limit.
    ''' </summary>
    Private Sub loadImgListBtn_Click(sender As Object, e As EventArgs) Handles loadImgListBtn.Click
        Dim folderPath As String = designPathTxt.Text
        If folderPath = "" Then
            MsgBox("The folder path is empty! 请选择需要载入文件夹的路径", MsgBoxStyle.OkOnly)
            SimpleButton4_Click(Nothing, Nothing)
            Return
        End If
        If Not Directory.Exists(folderPath) Then
            MsgBox("The folder path does not exist! 载入文件夹的路径无效！", MsgBoxStyle.Critical)
            Return
        End If

        ' Rows are cleared before the limit check, so a failed check leaves an empty list.
        fileListDt.Rows.Clear()

        If getMaxPrintLength() = False Then
            Return
        End If
        Dim totalHeight As Double = 0
        ' Files are read in file-name order across subfolders, so the running total below follows
        ' that order.
        For Each s As String In Directory.GetFiles(folderPath, "*.tif", SearchOption.AllDirectories).OrderBy(Function(d) New FileInfo(d).Name).ToArray

            Dim nrow As DataRow = fileListDt.NewRow
            Try
                Dim imgf As System.Drawing.Image = System.Drawing.Image.FromStream(System.IO.File.OpenRead(s), False, False)

                Dim filename As String = Path.GetFileName(s)
                Dim fileFullPath As String = Path.GetFullPath(s)
                ' The order ID is the text before the first underscore. For example,
                ' "1234_front.tif" gives "1234", and a name without an underscore, such as
                ' "1234.tif", has ".tif" removed to give "1234".
                Dim arr As String() = filename.Split("_")
                nrow("orderId") = arr(0).Replace(".tif", "")
                nrow("fileName") = filename
                ' Stored relative to the design folder, so subfolders are kept, e.g.
                ' "sub\1234_a.tif". Preview and archive rebuild full paths from this value.
                nrow("filePath") = s.Replace(folderPath + "\", "")
                nrow("quantity") = 1
                ' Print size in inches is pixels divided by the image's own resolution. For
                ' example, 3000 px at 150 dpi gives 20 inches.
                nrow("width") = Math.Round(imgf.Width / imgf.HorizontalResolution, 2)
                nrow("length") = Math.Round(imgf.Height / imgf.VerticalResolution, 2)
                imgf.Dispose()
            Catch ex As Exception
                ' Any unreadable file stops the load at that point, leaving the rows already added
                ' in the table but not bound to the grid.
                MsgBox(s + "." + ex.Message, MsgBoxStyle.Critical)
                Return
            End Try

            totalHeight += nrow("length")

            ' Rows stay selected while the running length is within the limit. With a limit of 100
            ' and lengths 40, 40, 15 and 10, the totals are 40, 80, 95 and 105, so only the last
            ' row is left unselected.
            If totalHeight <= maxCombinelength Then
                nrow("select") = 1
            Else
                nrow("select") = 0
            End If
            nrow("generationDateTime") = File.GetCreationTime(s)
            fileListDt.Rows.Add(nrow)
        Next
        If fileListDt.Rows.Count = 0 Then
            Return
        End If
        ' Stops an order from being split across a combine. The order of the first unselected row
        ' has all its selected files unselected too. In the example above, if the last two files
        ' share an order, the 15-inch file is unselected as well.
        Dim dterow As DataRow() = fileListDt.Select("select=0")
        If dterow.Count > 0 Then
            Dim orderid As String = dterow(0)("orderId").ToString
            ' Single quotes are doubled so an order ID containing a quote cannot break the Select
            ' filter expression.
            Dim subfiles As DataRow() = fileListDt.Select("orderId='" + orderid.Replace("'", "''") + "' and select=1")
            If subfiles.Count > 0 Then
                For Each drfile As DataRow In subfiles
                    drfile("select") = 0
                Next
            End If
        End If


        Dim dSumCost As Double = CDbl(fileListDt.Compute("sum(length)", "select=1"))
        Label6.Text = dSumCost & " Inches selected!"
        fileListDt.DefaultView.Sort = "fileName ASC"
        ' ToTable returns a new sorted table, and the field is repointed to it before binding.
        fileListDt = fileListDt.DefaultView.ToTable

        GridControl1.DataSource = fileListDt
        GridView1.BeginSort()
        GridView1.ClearSorting()
        GridView1.Columns("fileName").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        GridView1.EndSort()
        ' A reload invalidates the previous combine, so archiving stays disabled until the next
        ' successful combine.
        moveBtn.Enabled = False
        selectedRows = Nothing
    End Sub

    ''' <summary>
    ''' Defines the table schema when the form is first shown. The column names must match those
    ''' used by the loaders, filters and grid columns.
    ''' </summary>
    Private Sub ImageCombiner_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        fileListDt.Columns.Add("select", Type.GetType("System.Boolean"))
        fileListDt.Columns.Add("orderId")
        fileListDt.Columns.Add("fileName")
        fileListDt.Columns.Add("filePath")
        fileListDt.Columns.Add("width", GetType(Double))
        fileListDt.Columns.Add("length", GetType(Double))
        fileListDt.Columns.Add("quantity", GetType(Integer))
        fileListDt.Columns.Add("generationDateTime")
        If My.Settings.designFilePath <> "" Then
            If Directory.Exists(My.Settings.designFilePath + "\Designs") Then
                FolderBrowserDialog1.SelectedPath = My.Settings.designFilePath + "\Designs"
            End If
        End If

        If Directory.Exists(My.Settings.designFilePath + "\Combined") Then
            ' Where the date separator is a slash, turning the slashes into backslashes gives one
            ' nested folder per year, month and day under Combined.
            Dim savepath As String = My.Settings.designFilePath + "\Combined\" + Format(dt, "yyyy/MM/dd")
            savepath = savepath.Replace("/", "\")
            outputPathTxt.Text = savepath
        End If


    End Sub

    Private Sub designPathTxt_EditValueChanged(sender As Object, e As EventArgs) Handles designPathTxt.EditValueChanged

    End Sub

    Private Sub openFolderBtn_Click(sender As Object, e As EventArgs) Handles openFolderBtn.Click

        If Not Directory.Exists(ouputPath) Then
            MsgBox("Design folder path does Not exist! " + ouputPath + " 保存设计的文件夹不存在，请检查路径设置", MsgBoxStyle.OkOnly)
            Return
        End If
        Process.Start(ouputPath)
    End Sub

    ''' <summary>
    ''' The checkbox text doubles as the mode flag: "selectAll" selects every row and flips the
    ''' text, and "unSelectAll" does the reverse.
    ''' </summary>
    Private Sub selectAllCb_CheckedChanged(sender As Object, e As EventArgs) Handles selectAllCb.CheckedChanged

        If selectAllCb.Text = "selectAll" Then
            For Each dr As DataRow In fileListDt.Rows
                dr("select") = True
            Next
            selectAllCb.Text = "unSelectAll"
        ElseIf selectAllCb.Text = "unSelectAll" Then
            For Each dr As DataRow In fileListDt.Rows
                dr("select") = False
            Next
            selectAllCb.Text = "selectAll"
        End If
        calculateSelectedSize()

    End Sub

    ''' <summary>
    ''' Inverts each row's select flag, then syncs the select-all checkbox when every row or no row
    ''' ends up selected.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        For Each dr As DataRow In fileListDt.Rows
            If dr("select") = True Then
                dr("select") = False
            Else
                dr("select") = True
            End If
        Next
        Dim drArry As DataRow() = fileListDt.Select("select=true")

        ' Text is set before Checked because changing Checked raises CheckedChanged, and that
        ' handler picks its branch from the Text.
        If (drArry.Count = fileListDt.Rows.Count) Then
            selectAllCb.Text = "selectAll"
            selectAllCb.Checked = True
        ElseIf drArry.Count = 0 Then
            selectAllCb.Text = "unSelectAll"
            selectAllCb.Checked = False
        End If
        calculateSelectedSize()
    End Sub

    ''' <summary>
    ''' Print size assumes a fixed 150 dpi. For example, an image 1500 px wide shows as 10 In. The
    ''' catch covers the case where no image is loaded.
    ''' </summary>
    Private Sub caculateImgSize()
        Try
            Dim imgszeInInch = Math.Round(previewImgPb.Image.Width / 150, 2)
            Dim imgszeInInchHeight = Math.Round(previewImgPb.Image.Height / 150, 2)
            previewImgPb.Properties.Caption.Text = "Width:" & previewImgPb.Width & "px  Height:" & previewImgPb.Height & " px Print size:" & imgszeInInch & "In. x" & imgszeInInchHeight & " In."
        Catch ex As Exception
            previewImgPb.Properties.Caption.Text = "Load Size error"
        End Try
    End Sub

    Private Sub previewImgPb_LoadCompleted(sender As Object, e As EventArgs) Handles previewImgPb.LoadCompleted
        caculateImgSize()
    End Sub

    Private Sub customBgSelectCpe_EditValueChanged(sender As Object, e As EventArgs) Handles customBgSelectCpe.EditValueChanged
        ' Remembers the chosen background color in settings so that Load can restore it.
        My.Settings.customOrignalBackgroundColor = customBgSelectCpe.Color
        previewImgPb.BackColor = customBgSelectCpe.Color
    End Sub

    Private Sub ImageCombiner_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged

    End Sub

    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick
        showInPicturebox()
    End Sub
    ''' <summary>
    ''' Previews the first selected grid row by combining the design path box with the row's
    ''' relative file path.
    ''' </summary>
    Private Sub showInPicturebox()
        Dim currentRow As Integer = getSelectedRowIndex()
        If currentRow = -1 Then
            Return
        End If
        Dim path As String = designPathTxt.Text
        If path = "" Then
            MsgBox("The folder path is empty! 请选择需要载入文件夹的路径", MsgBoxStyle.OkOnly)
            Return
        End If
        If Not Directory.Exists(path) Then
            MsgBox("The folder path does not exist! 载入文件夹的路径无效！", MsgBoxStyle.Critical)
            Return
        End If

        Dim filePath As String = path + "\" + GridView1.GetRowCellValue(currentRow, "filePath").ToString
        If File.Exists(filePath) Then
            Dim fs As New System.IO.FileStream(filePath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            previewImgPb.Image = System.Drawing.Image.FromStream(fs)
            fs.Close()
        Else
            MsgBox("No file Is found!", MsgBoxStyle.Critical)
        End If
    End Sub
    ''' <summary>
    ''' Opens Explorer with the row's file highlighted. The path is built from the configured
    ''' Designs folder rather than the path box.
    ''' </summary>
    Private Sub showInFodler()
        Dim currentRow As Integer = getSelectedRowIndex()
        If currentRow = -1 Then
            Return
        End If
        Dim filePath As String = My.Settings.designFilePath + "\Designs\" + GridView1.GetRowCellValue(currentRow, "filePath").ToString
        If File.Exists(filePath) Then
            Process.Start("explorer.exe", "/select, """ + filePath + """")
        End If
    End Sub
    ''' <summary>
    ''' Returns the handle of the first selected grid row, or -1 after showing an error. Every
    ''' caller stops on -1.
    ''' </summary>
    Private Function getSelectedRowIndex() As Integer

        If GridView1.GetSelectedRows.Count = 0 Then
            XtraMessageBox.Show(Me, "Please select a row", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        End If
        Dim dataRowIndex As Integer = GridView1.GetSelectedRows()(0)
        Return dataRowIndex

    End Function

    ''' <summary>
    ''' Shows the total length and the widest and narrowest width of the selected rows. Compute
    ''' returns DBNull when no row is selected, which is shown as 0.
    ''' </summary>
    Private Sub calculateSelectedSize()

        Dim selectlength As Object = fileListDt.Compute("Sum(length)", "select=1")
        If Information.IsDBNull(selectlength) Then
            selectlength = 0
        Else
            selectlength = Math.Round(Convert.ToDouble(selectlength), 2)
        End If
        Dim maxwidth As Object = fileListDt.Compute("Max(width)", "select=1")
        If Information.IsDBNull(maxwidth) Then
            maxwidth = 0
        Else
            maxwidth = Math.Round(Convert.ToDouble(maxwidth), 2)
        End If

        Dim minwidth As Object = fileListDt.Compute("Min(width)", "select=1")
        If Information.IsDBNull(minwidth) Then
            minwidth = 0
        Else
            minwidth = Math.Round(Convert.ToDouble(minwidth), 2)
        End If
        selectedTxt.Text = "Total Length:" & selectlength & " In. ,Max Width:" & maxwidth & " In., Min Width:" & minwidth & " IN."
    End Sub

    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        calculateSelectedSize()
    End Sub

    ''' <summary>
    ''' Validates the max length box and stores it in maxCombinelength. It rejects empty text, zero
    ''' and values above 1750 inches, and focuses the box on failure.
    ''' </summary>
    Function getMaxPrintLength() As Boolean
        maxCombinelength = 0
        Dim maxLengthstr As String = maxLengthTxt.Text
        If maxLengthstr = "" Then
            MsgBox("Max length is required!最大合并长度是必须的！", MsgBoxStyle.Critical)
            maxLengthTxt.Focus()
            Return False
        End If
        Dim maxLength As Integer = CInt(maxLengthstr)
        If maxLength = 0 Then
            MsgBox("Max length is required!最大合并长度是必须的！", MsgBoxStyle.Critical)
            maxLengthTxt.Focus()
            Return False
        End If
        If maxLength > 1750 Then
            MsgBox("Max length is 1750 in. !最大合并长度是1750英寸！", MsgBoxStyle.Critical)
            maxLengthTxt.Focus()
            Return False
        End If
        maxCombinelength = maxLength
        Return True
    End Function

    ''' <summary>
    ''' Combines the selected rows in grid-table order into a named TIFF in the output folder, and
    ''' on success enables archiving of those same rows.
    ''' </summary>
    Private Sub combineSelectedImgBtn_Click(sender As Object, e As EventArgs) Handles combineSelectedImgBtn.Click


        If Me.getMaxPrintLength = False Then
            Return
        End If

        ' The inch limit in pixels at 150 dpi. For example, 100 inches gives 15000 pixels.
        Dim maxLengthInDpi150 As Integer = maxCombinelength * dpi

        Dim outPutPath As String = outputPathTxt.Text.Trim
        Dim designPath As String = designPathTxt.Text.Trim

        If Not Directory.Exists(designPath) Then
            MsgBox("The folder path does not exist! 载入文件夹的路径无效！", MsgBoxStyle.OkOnly)
            Return
        End If
        If outPutPath = "" Then
            moveBtn.Enabled = False
            MsgBox("Output folder pathe is required! 缺失导出文件夹的路径！ 请到路径设置页面中设置", MsgBoxStyle.Critical)
            Return
        End If

        ' The server's partial-design check is made only when combining from the default Designs
        ' folder.
        If designPath = My.Settings.designFilePath + "\Designs" Then
            If Me.validatePartialDesign = False Then
                moveBtn.Enabled = False
                MsgBox("Ouput faild .The Order IDs: " + Me.PartialDesignedorderIds + " Only part of the design is completed! " + vbCr + vbCr + "这些订单号: " + Me.PartialDesignedorderIds + "只完成了部分设计图，导出失败！", MsgBoxStyle.Critical)
                Return
            End If
        End If

        Label4.Visible = True
        My.Application.DoEvents()

        selectedRows = fileListDt.Select("select=1")
        Dim selectRowCount As Integer = selectedRows.Count
        If selectRowCount = 0 Then
            moveBtn.Enabled = False
            MsgBox("Please select the images you want to combine. 请选择需要合并的图像！", MsgBoxStyle.Critical)
            Return
        End If
        resetProgressbar()

        ' Every file of each selected order must be selected. A single unselected file of the same
        ' order aborts the combine before any image is read.
        For Each selectRow As DataRow In selectedRows
            Dim orderid As String = selectRow("orderId").ToString
            Dim notSelectedRowCount As Integer = fileListDt.Select("orderId='" + orderid.Replace("'", "''") + "' and select=0").Count
            If notSelectedRowCount > 0 Then
                MsgBox("Design files for Order Id :" + orderid + "not fully selected! 该订单所有设计并未完全选中！", MsgBoxStyle.Critical)
                moveBtn.Enabled = False
                Return
            End If
        Next

        Dim totalHeight As Integer = 0
        Dim maxWidth As Integer = 0
        ' Measuring pass. It checks the pixel-height total against the limit and finds the widest
        ' image, disposing of each image once it is measured.
        For Each selectRow As DataRow In selectedRows
            Dim path As String = designPath + "\" + selectRow("filePath").ToString
            Dim image As Image = Image.FromStream(IO.File.OpenRead(path), False, False)
            If totalHeight + image.Height > maxLengthInDpi150 Then

                MsgBox("Selected image length exceed maxinum allowed length 1750 Inches !选取的图片高度超过最大允许高度！1750 Inches.")
                Return
            End If
            totalHeight += image.Height

            If image.Width > maxWidth Then
                maxWidth = image.Width
            End If
            image.Dispose()
        Next


        Dim size As Size = New Size(maxWidth, totalHeight)
        Dim final As KalikoImage = New KalikoImage(size)

        'DPI设置为150
        final.VerticalResolution = 150
        final.HorizontalResolution = 150

        Dim currentHeight As Integer = 0

        ' Drawing pass in the same row order as the measuring pass, so the offsets match the
        ' measured heights. The progress bar advances one step per image.
        For Each selectRow As DataRow In selectedRows
            Dim path As String = designPath + "\" + selectRow("filePath").ToString
            Dim img As KalikoImage = New KalikoImage(path)
            'Adjust the X coordinates for CenterIsGood
            Dim x As Integer = (maxWidth - img.Width) / 2
            final.BlitImage(img, x, currentHeight)
            currentHeight += img.Height
            ProgressBarControl1.PerformStep()
            ProgressBarControl1.Update()
            img.Dispose()


        Next
        ' Final size in inches at 150 dpi. For example, 14325 px is 95.5 inches.
        Dim lenInInch As Double = Math.Round(totalHeight / 150, 2)
        Dim widthInInch As Double = Math.Round(maxWidth / 150, 2)

        If Not Directory.Exists(outPutPath) Then
            Directory.CreateDirectory(outPutPath)
        End If

        ' The file name uses the first and last selected order IDs, with dots replaced by
        ' underscores in both the IDs and the sizes. For example, orders 1001 to 1005 at 95.5 by
        ' 20 inches give "1001to1005Len95_5Width20.tif".
        Dim StartBatchNo As String = selectedRows(0).Item("orderId").ToString().Replace(".", "_")
        Dim endBatchNo As String = selectedRows(selectedRows.Count - 1).Item("orderId").ToString().Replace(".", "_")
        Dim filename As String = outPutPath + "/" + StartBatchNo + "to" + endBatchNo + "Len" + lenInInch.ToString().Replace(".", "_") + "Width" + widthInInch.ToString().Replace(".", "_") + ".tif"

        Dim ms1 = New System.IO.MemoryStream()
        final.SaveImage(filename, Imaging.ImageFormat.Tiff, True)
        final.Dispose()


        If My.Settings.photoshopPath <> "" Then
            If File.Exists(My.Settings.photoshopPath) Then
                Dim process As New Process
                process.StartInfo.FileName = My.Settings.photoshopPath
                process.StartInfo.Arguments = "-open """ & filename & """"
                process.Start()
            End If
        End If

        My.Computer.Clipboard.SetText(filename)
        MsgBox(lenInInch & " IN. Long, width:" & widthInInch & " Design created!,file path copied to clipboard Use Ctrl+V to paste. 指定图片导出成功！ 文件路径已经复制到剪贴板", MsgBoxStyle.Information)
        Label4.Visible = False
        ' Enabling this only at the end means any earlier return leaves archiving unavailable for
        ' this selection.
        moveBtn.Enabled = True
    End Sub

    ''' <summary>
    ''' Sizes the progress bar to one step per selected row, so selectedRows must already be set.
    ''' </summary>
    Private Sub resetProgressbar()
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Maximum = selectedRows.Count
        ProgressBarControl1.Properties.Minimum = 0
    End Sub
    ''' <summary>
    ''' Refreshes the selected-length label after any cell edit, such as toggling a select box.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If GridView1.RowCount = 0 Then
            Return
        End If
        Dim dSumCost As Double = CDbl(fileListDt.Compute("sum(length)", "select=1"))
        Label6.Text = dSumCost & " Inches selected!"
    End Sub

    ''' <summary>
    ''' When a select box is being checked, the edit is refused if the file is not found under the
    ''' design path. Unchecking is always allowed.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        If GridView1.RowCount = 0 Then
            Return
        End If
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = sender
        ' The column comes from the edit form's arguments when present, otherwise from the view's
        ' focused column.
        Dim column As DevExpress.XtraGrid.Columns.GridColumn = TryCast(e, DevExpress.XtraGrid.Views.Grid.EditFormValidateEditorEventArgs)?.Column
        column = If(column, View.FocusedColumn)

        If column.FieldName = "select" Then
            Dim path As String = designPathTxt.Text
            If path = "" Then
                MsgBox("The folder path is empty! 请选择需要载入文件夹的路径", MsgBoxStyle.OkOnly)
                Return
            End If
            If Not Directory.Exists(path) Then
                MsgBox("The folder path does not exist! 载入文件夹的路径无效！", MsgBoxStyle.Critical)
                Return
            End If
            Dim filePath As String = path + "\" + GridView1.GetRowCellValue(View.FocusedRowHandle, "fileName").ToString
            If e.Value = True Then
                If Not File.Exists(filePath) Then
                    e.Valid = False
                    MsgBox(filePath + "  does not exist", MsgBoxStyle.Critical)
                Else
                    e.Valid = True
                End If
            End If

        End If
    End Sub

    Private Sub browesBtn_Click(sender As Object, e As EventArgs) Handles browesBtn.Click
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            folderPathTxt.Text = FolderBrowserDialog1.SelectedPath

        End If
    End Sub

    Private Sub folderPathTxt_DoubleClick(sender As Object, e As EventArgs) Handles folderPathTxt.DoubleClick

        If folderPathTxt.Text = "" Then
            MsgBox(" Process folder path is empty! 请选择处理的文件夹路径", MsgBoxStyle.OkOnly)
            Return
        End If
        If Not Directory.Exists(folderPathTxt.Text) Then
            MsgBox("Process folder path does not exist!处理的文件夹路径不存在，请检查路径设置", MsgBoxStyle.OkOnly)
            Return
        End If
        Process.Start(folderPathTxt.Text)
    End Sub

    Private Sub folderPathTxt_EditValueChanged(sender As Object, e As EventArgs) Handles folderPathTxt.EditValueChanged

    End Sub

    ''' <summary>
    ''' Opens the folder picker at the current design path, if that path exists, and copies the
    ''' chosen folder back into the box.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim sourcefolderpath As String = designPathTxt.Text
        If Directory.Exists(sourcefolderpath) Then
            FolderBrowserDialog1.SelectedPath = sourcefolderpath
        End If
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            designPathTxt.Text = FolderBrowserDialog1.SelectedPath

        End If
    End Sub

    ''' <summary>
    ''' Lists the TIFFs in the premade folder, all unselected. Width and length are in inches but
    ''' not rounded, and the rows are re-sorted by file name after being read in creation-time
    ''' order.
    ''' </summary>
    Private Sub soldDesignBtn_Click(sender As Object, e As EventArgs) Handles soldDesignBtn.Click
        Dim premadePath As String = My.Settings.designFilePath + "\premade"
        If (premadePath = "") Then
            MsgBox(" Pre printed design  folder path is empty! 请设置现货设计图案的路径", MsgBoxStyle.Critical)
            Return
        End If

        If Not Directory.Exists(premadePath) Then
            MsgBox(" Pre printed design folder does not exist! 请现货设计图案的路径不存在！", MsgBoxStyle.Critical)
            Return
        End If
        fileListDt.Rows.Clear()
        For Each s As String In Directory.GetFiles(premadePath, "*.tif", SearchOption.AllDirectories).OrderBy(Function(d) New FileInfo(d).CreationTime).ToArray

            Dim nrow As DataRow = fileListDt.NewRow
            Dim imgf As System.Drawing.Image = System.Drawing.Image.FromStream(IO.File.OpenRead(s), False, False)
            Dim filename As String = Path.GetFileName(s)
            Dim arr As String() = filename.Split("_")
            nrow("select") = 0
            nrow("orderId") = arr(0)
            nrow("fileName") = filename
            nrow("quantity") = 1
            nrow("width") = imgf.Width / imgf.HorizontalResolution
            nrow("length") = imgf.Height / imgf.VerticalResolution
            nrow("generationDateTime") = File.GetCreationTime(s)
            fileListDt.Rows.Add(nrow)
        Next
        fileListDt.DefaultView.Sort = "fileName ASC"
        fileListDt = fileListDt.DefaultView.ToTable
        GridControl1.DataSource = fileListDt
    End Sub


    Private Sub ShowInFolderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowInFolderToolStripMenuItem.Click
        showInFodler()
    End Sub


    Private Sub PreviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreviewToolStripMenuItem.Click
        showInPicturebox()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs)

    End Sub

    Shared Sub PDFConvertToJPG(ByVal path As String)

    End Sub

    Private Sub verifyBtn_Click(sender As Object, e As EventArgs) Handles verifyBtn.Click


    End Sub

    ''' <summary>
    ''' Creates the output folder if needed, then opens it in Explorer.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dim path As String = outputPathTxt.Text.Trim
        If (path = "") Then
            MsgBox("Design combine folder path is empty! 请设置 合并文件夹的路径", MsgBoxStyle.OkOnly)
            Return

        End If
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        Process.Start(path)
    End Sub

    ''' <summary>
    ''' Moves the files of the last combine from Designs into a dated archive folder, keeping their
    ''' relative subfolders.
    ''' </summary>
    Private Sub moveBtn_Click(sender As Object, e As EventArgs) Handles moveBtn.Click

        If Not Directory.Exists(My.Settings.designFilePath + "\Archive") Then
            MsgBox("Design Archive Folder path is required! 设计归档文件目录不可为空，请指定目录位置", MsgBoxStyle.Critical)
            Return
        End If

        If selectedRows Is Nothing Then
            MsgBox("No Images need to be Archived", MsgBoxStyle.Critical)
            Return
        End If

        If selectedRows.Count = 0 Then
            MsgBox("No Images need to be Archived", MsgBoxStyle.Critical)
            Return
        End If


        Dim archivePath As String = My.Settings.designFilePath + "\Archive\" + Format(dt, "yyyy/MM/dd")


        If Not Directory.Exists(archivePath) Then
            Directory.CreateDirectory(archivePath)
        End If

        ProgressBarControl2.Properties.Step = 1
        ProgressBarControl2.Properties.PercentView = True
        ProgressBarControl2.Properties.Maximum = selectedRows.Count

        ProgressBarControl2.Properties.Minimum = 0

        ' All files are checked for locks before any is moved, so a locked file stops the archive
        ' with nothing moved.
        For Each drow As DataRow In selectedRows
            Dim sourceFile As String = My.Settings.designFilePath + "\Designs\" + drow("filePath").ToString

            If IsFileInUse(sourceFile) Then
                MsgBox("Order Id :" + drow("orderId").ToString + " File Name:" + drow("filePath").ToString + " File  is opened by another processer ", MsgBoxStyle.OkOnly)
                Return
            End If
        Next

        For Each drow As DataRow In selectedRows
            Dim sourceFile As String = My.Settings.designFilePath + "\Designs\" + drow("filePath").ToString
            Dim targetFile As String = archivePath + "\" + drow("filePath").ToString
            Dim directoryName As String = Path.GetDirectoryName(targetFile)

            If (Not Directory.Exists(directoryName)) Then
                Directory.CreateDirectory(directoryName)
            End If

            If File.Exists(sourceFile) Then


                Try
                    ' A failed move is reported and the loop goes on with the next file. The
                    ' progress bar advances only for files that existed.
                    File.Move(sourceFile, targetFile)
                Catch ex As Exception
                    MsgBox("Order Id :" + drow("orderId").ToString + " File Name:" + drow("filePath").ToString + " File copy failed caused by  (文件归档失败，原因：) " + ex.Message.ToString(), MsgBoxStyle.OkOnly)
                End Try

                ProgressBarControl2.PerformStep()
                ProgressBarControl2.Update()

            End If

        Next
        ' Cleared so the same rows cannot be archived twice.
        selectedRows = Nothing
        MsgBox("success", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Tries to open the file for read-write with no sharing. Any exception, including a missing
    ''' file, is reported as in use.
    ''' </summary>
    Public Function IsFileInUse(ByVal sFile As String) As Boolean
        Try
            Dim fs As New FileStream(sFile, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            fs.Close()
            fs.Dispose()
        Catch ex As Exception
            Return True
        End Try
        Return False
    End Function

    Private Sub PanelControl1_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl1.Paint

    End Sub

    ''' <summary>
    ''' Resets the design path box to the Designs folder under the configured root.
    ''' </summary>
    Private Sub homePathBtn_Click(sender As Object, e As EventArgs) Handles homePathBtn.Click
        If My.Settings.designFilePath = "" Then
            MsgBox("Please set the dtf design foler path", MsgBoxStyle.Critical)
            Return
        End If
        designPathTxt.Text = My.Settings.designFilePath + "\Designs"
    End Sub

    ''' <summary>
    ''' Warns as soon as the typed value exceeds 1750 but keeps it. getMaxPrintLength rejects it
    ''' when a combine or load is attempted.
    ''' </summary>
    Private Sub maxLengthTxt_EditValueChanged(sender As Object, e As EventArgs) Handles maxLengthTxt.EditValueChanged
        Dim maxLengthstr As String = maxLengthTxt.Text
        If maxLengthstr = "" Then
            Return
        End If
        If CInt(maxLengthstr) > 1750 Then

            MsgBox("Max length is 1750 In. 最大合并长度1750 英寸，请重新输入", MsgBoxStyle.Critical)
            Return
        End If
    End Sub

End Class

' Lets the user crop the image shown in mainImgPe and send the result back to the order form. A
' crop takes three steps in order: MouseDown records the corner and creates the pen, a left-button
' drag draws the rectangle, and DoubleClick replaces the image with that region. The image from
' before the last crop is kept in oldImg so Cancel can restore it. The background colour choice is
' saved to the user settings and loaded again each time the form opens.
Imports DevExpress.XtraEditors

Public Class pictureEditor
    Dim cropX As Integer
    Dim cropY As Integer
    Dim cropWidth As Integer
    Dim cropHeight As Integer
    Dim oCropX As Integer
    Dim oCropY As Integer
    Public cropPen As Pen
    Public cropDashStyle As Drawing2D.DashStyle = Drawing2D.DashStyle.DashDot
    Dim oldImg As Image
    Public callBackForm As order
    ''' <summary>
    ''' Stores the fixed corner of the crop rectangle in control coordinates; MouseMove and
    ''' DoubleClick both read these values and cropPen.
    ''' </summary>
    Private Sub mainImgPe_MouseDown(sender As Object, e As MouseEventArgs) Handles mainImgPe.MouseDown
        Cursor = Cursors.Cross
        cropX = e.X
        cropY = e.Y

        cropPen = New Pen(Color.Green, 2)
        cropPen.DashStyle = Drawing2D.DashStyle.DashDotDot

    End Sub

    Private Sub mainImgPe_MouseMove(sender As Object, e As MouseEventArgs) Handles mainImgPe.MouseMove
        If mainImgPe.Image Is Nothing Then
            Return
        End If
        If e.Button = MouseButtons.Left Then
            ' Refresh repaints the control to erase the previous rectangle, because drawing
            ' through CreateGraphics is not kept.
            mainImgPe.Refresh()

            ' Dragging up or left gives negative sizes, for example from (50,40) to (20,60) the
            ' width is -30, and DoubleClick then does nothing.
            cropWidth = e.X - cropX
            cropHeight = e.Y - cropY

            mainImgPe.CreateGraphics.DrawRectangle(cropPen, cropX, cropY, cropWidth, cropHeight)
        End If
    End Sub


    Private Sub mainImgPe_DoubleClick(sender As Object, e As EventArgs) Handles mainImgPe.DoubleClick
        If mainImgPe.Image Is Nothing OrElse cropWidth <= 0 OrElse cropHeight <= 0 Then
            Return
        End If
        ' Each crop overwrites oldImg, so only one step can be undone.
        oldImg = mainImgPe.Image

        Dim r_Area As New Rectangle(cropX, cropY, cropWidth, cropHeight) '要保留的区域
        Dim bit_Ori As New Bitmap(oldImg, oldImg.Width, oldImg.Height)

        Dim bit_OK As New Bitmap(cropWidth, cropHeight)
        Dim g As Graphics = Graphics.FromImage(bit_OK)
        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic     '根据临近颜色确定图像平滑后的颜色
        g.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality                ' 高品质、低速度呈现
        g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
        ' Copies r_Area to the bitmap's origin; a rectangle of (10,20,100,50) gives a 100×50
        ' image.
        g.DrawImage(bit_Ori, 0, 0, r_Area, GraphicsUnit.Pixel)

        mainImgPe.Image = bit_OK

    End Sub

    Private Sub mainImgColorPicker_EditValueChanged(sender As Object, e As EventArgs) Handles mainImgColorPicker.EditValueChanged
        ' Saved at once so pictureEditor_Load can restore the colour next time.
        My.Settings.editorBackgroundColor = mainImgColorPicker.Color
        My.Settings.Save()
        mainImgPe.BackColor = mainImgColorPicker.Color

    End Sub

    Private Sub pictureEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mainImgColorPicker.Color = My.Settings.editorBackgroundColor
    End Sub

    Private Sub cancelActionBtn_Click(sender As Object, e As EventArgs) Handles cancelActionBtn.Click
        mainImgPe.Image = oldImg
    End Sub

    Private Sub saveBtn_Click(sender As Object, e As EventArgs) Handles saveBtn.Click
        ' Without callBackForm the save does nothing.
        If callBackForm Is Nothing Then
            Return
        End If
        order.customOrignalImgPe.Image = mainImgPe.Image
    End Sub
End Class

' Collects images into one gallery group, from a multi-select file dialog or from the clipboard,
' lets checked items be removed, and uploads the collected images on request. The Load handler
' must run first, because it configures the dialog and attaches the shared group1 to the gallery.
' Each add, paste or delete rewrites group1's caption with the current item count. A caller runs
' uploadImages with a target path, reads getImageUrls for the comma-joined results, and may call
' resetGallery to empty the group.
Option Compare Text
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Public Class imageUploader
    Dim filePath As String
    ''' <summary>
    ''' Holds the comma-joined results of the last successful uploadImages call; it stays Nothing
    ''' until then.
    ''' </summary>
    Dim fileUrls As String
    ''' <summary>
    ''' The only gallery group; it is added to the gallery once, in Load, and every handler reads or
    ''' edits it.
    ''' </summary>
    Dim group1 As New GalleryItemGroup()

    Private Sub GalleryControl1_Gallery_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs) Handles imageGallery.Gallery.ItemClick
    End Sub

    Private Sub addBtn_Click(sender As Object, e As EventArgs) Handles addBtn.Click
        Dim result As DialogResult
        result = OpenFileDialog1.ShowDialog()
        If result = DialogResult.OK Then
            For Each filename In OpenFileDialog1.FileNames
                Dim pic As New PictureEdit
                ' Image.FromFile throws on a file it cannot read as an image, and that exception
                ' leaves this click handler.
                Dim newImage As Image = Image.FromFile(filename)
                pic.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
                pic.Image = newImage

                ' The file path becomes the item caption, but it is not displayed because Load
                ' sets ShowItemText to False.
                Dim newItem As New GalleryItem(newImage, filename, "")
                group1.Items().Add(newItem)
            Next
            ' For example, adding 3 files to 2 existing items sets the caption to "5 images",
            ' replacing "Attachments".
            group1.Caption = group1.Items.Count & " images"
        End If
    End Sub

    Private Sub imageUploader_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        OpenFileDialog1.Filter = "Images (*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF|All files (*.*)|*.*"
        OpenFileDialog1.Multiselect = True
        OpenFileDialog1.Title = "Please select Images"

        imageGallery.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
        imageGallery.Gallery.ImageSize = New Size(85, 50)
        imageGallery.Gallery.ShowItemText = False
        group1.Caption = "Attachments"
        imageGallery.Gallery.Groups.Add(group1)
    End Sub

    Private Sub delBtn_Click(sender As Object, e As EventArgs) Handles delBtn.Click
        If group1.GetCheckedItemsCount() > 0 Then
            For Each item In group1.GetCheckedItems()
                group1.Items().Remove(item)
            Next
        End If
        ' The caption is recomputed even when nothing was checked.
        group1.Caption = group1.Items.Count & " images"
    End Sub
    ''' <summary>
    ''' Returns True only after every item has been passed to the upload call; when either message
    ''' box is shown, no Return runs, so the result is False.
    ''' </summary>
    Public Function uploadImages(pathString) As Boolean
        If group1.Items.Count = 0 Then
            MsgBox("Please add images!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        ElseIf pathString = "" Then
            MsgBox("imagePath is Required!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        Else
            Dim item As Object
            Dim fileNames As String = ""
            For Each item In group1.Items
                Dim timeStamp As Integer = CInt(ConstStr.DateTimeToUnix(Now))
                Dim rnd As New Random()
                Dim rndNumber As Integer = rnd.Next(0, 10000000)
                ' The name joins the timestamp, a random number from 0 to 9999999 and the item's
                ' ImageIndex; for example, 1000, 42 and 0 give "1000420.jpeg".
                fileNames = fileNames & ConstStr.uploadImage(item.Image, timeStamp & rndNumber & item.ImageIndex & ".jpeg", pathString) & ","
            Next
            ' Strips the trailing comma, so "a,b," becomes "a,b".
            fileUrls = fileNames.Trim(",")
            Return True
        End If
    End Function

    Public Function getImageUrls()
        Return fileUrls
    End Function
    Public Function resetGallery()
        ' Only the items are cleared; the caption and fileUrls keep their old values.
        group1.Items.Clear()
    End Function

    Private Sub pasteBtn_Click(sender As Object, e As EventArgs) Handles pasteBtn.Click
        If My.Computer.Clipboard.GetImage() IsNot Nothing Then
            Dim retrievedImage As Image = My.Computer.Clipboard.GetImage()
            ' Pasted images get an empty caption.
            Dim newItem As New GalleryItem(retrievedImage, "", "")
            group1.Items().Add(newItem)
            group1.Caption = group1.Items.Count & " images"
        End If
    End Sub

    Private Sub uploadBtn_Click(sender As Object, e As EventArgs) Handles uploadBtn.Click
    End Sub
End Class

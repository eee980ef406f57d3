' Runs the login window. On load it restores saved credentials and may sign in automatically; once
' the form is shown, it asks the server for the latest application and upgrade-tool versions and
' can hand control to upgrade.exe. Logging in sends the typed credentials and a hash of hardware
' identifiers to Request. On success it stores the user name and opens Index. The autoHide field
' carries a successful automatic login from the Load handler to the later Shown handler, which
' hides the form. Option Compare Text makes every string = and <> here ignore case.
Option Compare Text
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.Utils
Imports DevExpress.Utils.MVVM
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSplashScreen
Imports System.Drawing.Printing
Imports System.Net
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class Login

    Private Const dpi As Integer = 96

    ''' <summary>
    ''' Runs once, before the first Login is built, so the bonus skins are registered and skinned
    ''' form borders are enabled before InitializeComponent runs.
    ''' </summary>
    Shared Sub New()
        BonusSkins.Register()
        SkinManager.EnableFormSkins()
    End Sub
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Not MvvmContext1.IsDesignMode Then
            InitializeBindings()
        End If

    End Sub
    Public Sub InitializeBindings()
        Dim fluentAPI As MVVMContextFluentAPI(Of MainViewModel) = Me.MvvmContext1.OfType(Of MainViewModel)()

    End Sub

    ''' <summary>
    ''' Clears both fields and puts the cursor back in the user name box.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles ResetButton.Click

        UserNameText.Text = ""
        UserPasswordText.Text = ""
        UserNameText.Focus()
    End Sub
    ''' <summary>
    ''' Joins the trimmed MAC address, motherboard ID, processor ID and volume C serial in that
    ''' order and passes them to StrToMd5 with 32. The result stays the same as long as those four
    ''' values do, so login and the copy button see one code.
    ''' </summary>
    Private Function GetMachineCode()
        Dim obj As New clsComputerInfo
        Dim macode As String = obj.GetMACAddress.Trim
        Dim MotherBoard As String = obj.GetMotherBoardID.Trim
        Dim CpuId As String = obj.GetProcessorId.Trim
        Dim VolumeSn As String = obj.GetVolumeSerial("C").Trim

        Dim MachineCode As String = StrToMd5(macode & MotherBoard & CpuId & VolumeSn, 32)


        Return MachineCode


    End Function
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles LoginButton.Click

        UserLogin()


    End Sub
    ''' <summary>
    ''' Returns True on success and Nothing otherwise; callers test it with If, where Nothing
    ''' converts to False. An empty field stops before any request is built.
    ''' </summary>
    Private Function UserLogin()

        If UserNameText.Text = "" Or UserPasswordText.Text = "" Then
            MsgBox("User Name and Password can't be empty!", vbCritical)
            Return Nothing
        End If
        Dim machineCode As String = GetMachineCode()
        Dim req As New Request
        ' The text boxes are passed along with their text, and the machine code ties the attempt
        ' to this computer.
        Dim result As Boolean = req.UserLogin(UserNameText, UserPasswordText, UserNameText.Text, UserPasswordText.Text, machineCode)
        If result Then

            ' The user name is kept after every successful login. The password is kept only when
            ' SaveUserName is ticked, and the Load handler reads an empty stored password as "not
            ' saved".
            My.Settings.UserName = UserNameText.Text
            My.Settings.Save()
            If SaveUserName.Checked = True Then
                My.Settings.UserPswd = UserPasswordText.Text
            Else
                My.Settings.UserPswd = ""
            End If
            Index.Text = "CallaLia CRM   Name:    " & UserNameText.Text
            Index.Show()
            Return True
        Else
            Return Nothing
        End If

    End Function
    Private Sub MainView_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim aspose = New Aspose.PSD.License()
        aspose.SetLicense(Application.StartupPath & "\Aspose.Total.NET.lic")

        '生成打印图片存放处

        Dim imgDir As String = Application.StartupPath & "\img"
        If Not System.IO.Directory.Exists(imgDir) Then System.IO.Directory.CreateDirectory(imgDir)

        ' A non-empty saved password means the user chose to save it, so the box is ticked again.
        If My.Settings.UserPswd <> "" Then
            SaveUserName.Checked = True
        End If
        UserNameText.Text = My.Settings.UserName

        UserPasswordText.Text = My.Settings.UserPswd
        ' The API address is derived from the stored server URL and shown read-only.
        ServerUrlTxt.Text = My.Settings.ServerUrl & "CallaLia/api.php"
        ServerUrlTxt.Enabled = False

        ' Automatic login happens only for isOSUser with both restored fields non-empty. On
        ' success, autoHide tells the Shown handler, which runs after Load, to hide this window.
        If My.Settings.isOSUser Then

            If UserNameText.Text <> "" And UserPasswordText.Text <> "" Then

                If UserLogin() Then
                    autoHide = True
                End If

            End If
        End If

    End Sub
    ''' <summary>
    ''' Set only by the Load handler and read at the end of the Shown handler.
    ''' </summary>
    Private autoHide As Boolean = False

    Private Sub UserPasswordText_KeyDown(sender As Object, e As KeyEventArgs) Handles UserPasswordText.KeyDown


        If e.KeyCode = Keys.Enter Then

            ' Enter in the password box triggers the same login as the button.
            SimpleButton1_Click(Nothing, Nothing)

        End If
    End Sub

    Private Sub UserNameText_KeyDown(sender As Object, e As KeyEventArgs) Handles UserNameText.KeyDown
        If e.KeyCode = Keys.Enter Then
            UserPasswordText.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Any empty server reply returns at once, skipping everything below, including the version
    ''' label and auto-hide. A failed status shows the reply as an error.
    ''' </summary>
    Private Sub Login_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim web = New Web()
        Dim json As String = web.sendPost(My.Settings.ServerUrl & "CallaLia/version.php?name=callalia", Nothing)
        If json = "" Then Return
        Dim re = web.getResStatus()
        If re = False Then
            MsgBox(json.ToString(), MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim cversion As Integer = GetIntVersion(json)


        Dim web2 = New Web()
        Dim upgrade As String = web2.sendPost(My.Settings.ServerUrl & "CallaLia/version.php?name=upgrade", Nothing)
        If upgrade = "" Then Return
        Dim re2 = web2.getResStatus()
        If re2 = False Then
            MsgBox(upgrade.ToString(), MsgBoxStyle.Critical)

            Exit Sub
        End If
        Dim upgradeVersion As Integer = GetIntVersion(upgrade)


        'version dealwith 

        Dim updatePath As String = Application.StartupPath & "\upgrade.exe"
        ' upgrade.exe is downloaded when it is missing, or when the server's upgrade version
        ' number is higher than the file's product version. A failed download ends the handler.
        If Not System.IO.File.Exists(updatePath) Then


            Try

                Dim web_ As WebClient = New WebClient()


                web_.DownloadFile(My.Settings.ServerUrl & "upgrade.exe", updatePath)
                MsgBox("download Upgrade software success! 下载更新文件成功！ Version:" & upgrade, vbInformation)

            Catch ex As Exception

                MsgBox("Download upgrade software failed!If upgrade.exe is open ,please close it and try again.   下载更新文件失败 请确认更新文件已经关闭", vbCritical)
                Return
            End Try
        Else
            Dim updateProductVersion = FileVersionInfo.GetVersionInfo(updatePath).ProductVersion
            Dim updateIntVersion As Integer = GetIntVersion(updateProductVersion)
            If upgradeVersion > updateIntVersion Then

                Try

                    Dim web_ As WebClient = New WebClient()


                    web_.DownloadFile(My.Settings.ServerUrl & "upgrade.exe", updatePath)
                    MsgBox("download Upgrade software success! 下载更新文件成功！ Version:" & upgrade, vbInformation)

                Catch ex As Exception

                    MsgBox("Download upgrade software failed!If upgrade.exe is open ,please close it and try again.   下载更新文件失败 请确认更新文件已经关闭", vbCritical)
                    Return
                End Try

            End If

        End If


        Dim productVersion As String = Application.ProductVersion

        Dim intVersion As Integer = GetIntVersion(productVersion)
        Dim JSON_Version As String = FileVersionInfo.GetVersionInfo(Application.StartupPath & "/Newtonsoft.Json.dll").ProductVersion
        ' This is an exact text match. Any other Newtonsoft.Json version gets a download link
        ' placed on the clipboard.
        If JSON_Version <> "10.0.2.20802" Then
            MsgBox("Download the NEWTONSOFT.JSON.DLL  into software folder. Download link copied to the Clipboard. Use control + V paste into explorer!")

            My.Computer.Clipboard.SetText(My.Settings.ServerUrl & "CallaLia/Newtonsoft.Json.dll")
        End If

        ' When the server's number is higher, upgrade.exe is started and the application exits. If
        ' the file is absent, only the message appears.
        If cversion > intVersion Then
            MsgBox("newer Version Found!" & json & "! will restart and update it.", vbCritical)

            If My.Computer.FileSystem.FileExists(updatePath) Then
                Process.Start(updatePath)

                Application.Exit()
                Me.Close()
            End If
        ElseIf cversion < intVersion Then
            MsgBox("local version is newer than server version! Please upload!", vbInformation)
        End If

        verisonLabel.Text = productVersion
        If autoHide Then

            Me.Hide()

        End If

    End Sub

    ''' <summary>
    ''' Weights each dotted part with a falling power of ten, starting at ten to the number of
    ''' parts. For 1.2.3: 1*1000 + 2*100 + 3*10 = 1230. Parts are converted from strings, so a
    ''' non-numeric part throws.
    ''' </summary>
    Function GetIntVersion(ByVal sourcecode) As Integer

        Dim Strsplit() As String

        Strsplit = sourcecode.Split(".")



        Dim Intlen As Integer
        '获取部分金的长度 
        Intlen = Strsplit.Length
        '循环来计算它的值 
        Dim sa2 As Integer
        For Each aString As String In Strsplit

            sa2 = sa2 + CDbl(aString * (10 ^ Intlen))
            Intlen = Intlen - 1

        Next

        Return sa2

    End Function
    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Copies the same machine code that login sends.
        My.Computer.Clipboard.SetText(GetMachineCode)
        MsgBox("copied!")
    End Sub
    ''' <summary>
    ''' Strokes a black line running right for the given length. From (10, 20) with length 50, it
    ''' ends at (60, 20).
    ''' </summary>
    Private Sub DrawCutLine(ByVal startPoint As VectSharp.Point, ByVal length As Double, ByRef Graphics As VectSharp.Graphics)
        Dim g As New VectSharp.GraphicsPath



        Dim pPoint As New VectSharp.Point(startPoint.X + length, startPoint.Y)

        g.MoveTo(startPoint.X, startPoint.Y).LineTo(pPoint)
        Graphics.StrokePath(g, VectSharp.Colours.Black)
    End Sub

    ''' <summary>
    ''' Fills a blue circle of radius 9.6 (8 * 1.2) by tracing an arc from 0 to 2π.
    ''' </summary>
    Private Sub DrawPioint(centre As VectSharp.Point, ByRef g As VectSharp.Graphics)
        Dim g2 As New VectSharp.GraphicsPath


        Dim radius As Double = 8 * 1.2

        g2.Arc(centre, radius, 0, 2 * Math.PI)
        g.FillPath(g2, VectSharp.Colours.Blue)
    End Sub

    Private Sub SimpleButton2_Click_1(sender As Object, e As EventArgs) Handles SimpleButton2.Click

    End Sub
    ''' <summary>
    ''' Kept between clicks, so each composition places the image 5 further right: 25, then 30, and
    ''' so on.
    ''' </summary>
    Private designLeft As Integer = 20
    ''' <summary>
    ''' Loads a PSD template and gives its first layer's mask to a JPEG loaded as a new layer. After
    ''' fitting the image, it drops the template's first layer and previews the result in
    ''' PictureBox2.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim ds = New System.IO.FileStream("d:/mb.psd", IO.FileMode.Open)
        Dim psdRaster As Aspose.PSD.FileFormats.Psd.PsdImage = Aspose.PSD.Image.Load(ds)
        ds.Dispose()
        ds.Close()

        Dim mask As Aspose.PSD.FileFormats.Psd.Layers.LayerMaskData = psdRaster.Layers(0).LayerMaskData
        Dim dsl = New System.IO.FileStream("d:/ds.jpg", IO.FileMode.Open)
        Dim layer As Aspose.PSD.FileFormats.Psd.Layers.Layer = Nothing
        layer = New Aspose.PSD.FileFormats.Psd.Layers.Layer(dsl)
        dsl.Dispose()
        layer.DisplayName = "image"

        layer.AddLayerMask(mask)
        Dim up As Double = layer.Width / layer.Height
        ' A wider image is scaled to the template width, keeping its aspect ratio. For example,
        ' 2000x1000 into a 1000-wide template gives change 2 and a size of 1000x500; narrower
        ' images keep their size.
        If layer.Width > psdRaster.Width Then
            Dim change As Double = layer.Width / psdRaster.Width
            layer.Resize(psdRaster.Width, CInt(layer.Height / change))
        Else
            layer.Resize(layer.Width, layer.Height)

        End If


        psdRaster.AddLayer(layer)
        designLeft = designLeft + 5
        layer.Left = designLeft
        Dim list = New List(Of Aspose.PSD.FileFormats.Psd.Layers.Layer)(psdRaster.Layers)
        ' The first layer is removed only after its mask has been taken, so the new layer stays in
        ' the image.
        list.RemoveAt(0)
        psdRaster.Layers = list.ToArray()

        Dim cut As Bitmap = psdRaster.ToBitmap()
        PictureBox2.Image = cut
        psdRaster.Dispose()

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click



    End Sub


End Class

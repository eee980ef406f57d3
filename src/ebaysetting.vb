' Loads the eBay API credentials, endpoint URLs, version and timeout from application settings
' into the form's text boxes on load, and writes the edited values back to the same settings when
' Save is clicked.
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSplashScreen
Public Class ebaysetting
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        My.Settings.Developer = TxtDevId.Text
        My.Settings.Application = TxtAppId.Text
        My.Settings.Certificate = TxtAppcert.Text
        My.Settings.eBayToken = RTxtToken.Text
        My.Settings.SoapApiServerUrl = TxtSoapUrl.Text
        My.Settings.SignInUrl = TxtSignurl.Text
        My.Settings.EPSServerUrl = TxtEpsSerUrl.Text
        My.Settings.Version = TxtVerison.Text
        ' CInt throws on empty or non-numeric text; the settings assigned above are already
        ' changed by then, and the message box is skipped.
        My.Settings.Timeout = CInt(TxtTimeout.Text)
        MsgBox("sucess!", MsgBoxStyle.Information)
    End Sub

    Private Sub ebaysetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TxtDevId.Text = My.Settings.Developer
        TxtAppId.Text = My.Settings.Application
        TxtAppcert.Text = My.Settings.Certificate
        RTxtToken.Text = My.Settings.eBayToken
        TxtSoapUrl.Text = My.Settings.SoapApiServerUrl
        TxtSignurl.Text = My.Settings.SignInUrl
        TxtEpsSerUrl.Text = My.Settings.EPSServerUrl
        TxtVerison.Text = My.Settings.Version
        ' Timeout is an Integer setting, so it is shown as text and parsed back with CInt on save.
        TxtTimeout.Text = CStr(My.Settings.Timeout)
    End Sub
End Class

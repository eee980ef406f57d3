' Checks UserLogin's answer to a right and a wrong password, and what Web reports when nothing
' answers a post.
Imports Newtonsoft.Json.Linq

''' <summary>Sign-in and the api.php round trips, against the stand-in server that .ci/run starts.</summary>
Public Class LoginTests

    <Fact>
    Public Sub UserLogin_takes_the_right_password_and_refuses_a_wrong_one()
        Dim ok As Boolean, bad As Boolean
        ' Both sign-ins run on the UI thread, which collects the boxes they show. The wrong
        ' password must show a box saying so.
        Dim boxes = Dialogs.Run(Sub()
                                    ok = New Request().UserLogin(New TextBox(), New TextBox(), "admin", "callalia", "code")
                                    bad = New Request().UserLogin(New TextBox(), New TextBox(), "admin", "wrong", "code")
                                End Sub)
        Assert.True(ok)
        Assert.False(bad)
        Assert.Contains(boxes, Function(b) b.Contains("Wrong password"))
    End Sub

    <Fact>
    Public Sub getResStatus_is_false_and_the_text_is_the_error_when_no_server_answers()
        Dim web As New Web()
        ' Nothing is expected to listen on port 9 of this machine, so sendPost must fail without
        ' throwing and return the error's text.
        Dim text = web.sendPost("http://127.0.0.1:9/CallaLia/api.php", Nothing)
        Assert.False(web.getResStatus())
        Assert.NotEqual("", text)
    End Sub
End Class

Public Class LoginTests
    Inherits ExamTest

    <Fact>
    Public Sub LoginWindowShowsNoticeAndRefusesWrongCaptchaAndAccounts()
        Dim main = ExamClient.Main
        Dim login = ExamClient.Login
        ' An earlier test may already have logged in and hidden this window, so it is shown again
        ' before the checks.
        login.Visible = True
        Assert.True(ExamClient.WaitFor(Function() login.Label5.Text.StartsWith("服务器通知：")))
        Assert.Equal("服务器通知：2026年12月14日更新", login.Label5.Text)

        Dim picture = login.PictureBox3.Image
        ExamClient.Click(login.Label4)
        Assert.NotSame(picture, login.PictureBox3.Image)

        login.TextBox1.Text = "student"
        login.TextBox2.Text = ""
        ExamClient.Click(login.Label2)
        Assert.Empty(ExamClient.Messages)

        login.TextBox2.Text = "secret"
        ' One is added to the stored code so that the captcha entered differs from it.
        login.TextBox3.Text = ExamClient.Field(login, "验证码") + 1
        ExamClient.Click(login.Label2)
        Assert.True(ExamClient.WaitFor(Function() ExamClient.Messages.Count = 1))
        Assert.Contains("验证码不正确", ExamClient.Messages(0))

        login.TextBox3.Text = ExamClient.Field(login, "验证码")
        ExamClient.Click(login.Label2)
        Assert.True(ExamClient.WaitFor(Function() ExamClient.Messages.Count = 2))
        Assert.Contains("账号或密码错误！", ExamClient.Messages(1))
        Assert.Equal("", login.TextBox2.Text)

        login.TextBox1.Text = "guest"
        login.TextBox2.Text = "x"
        login.TextBox3.Text = ExamClient.Field(login, "验证码")
        ExamClient.Click(login.Label2)
        Assert.False(login.Visible)
        Assert.True(main.Visible)
        Assert.Equal(2, ExamClient.Messages.Count)
    End Sub

End Class

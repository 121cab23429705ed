Public Class LabTests
    Inherits ExamTest

    <Fact>
    Public Sub LabServerConnectsKeepsTheHeartbeatAndShowsItsMessages()
        Assert.True(ExamClient.WaitFor(Function() ExamClient.Login.Label3.Text = "已连接上机房服务器"))
        Assert.Contains("9", ExamClient.Lab.Received)
        Assert.True(ExamClient.WaitFor(Function() ExamClient.Lab.Received.Any(Function(m) m.StartsWith("2")), 15))
        ExamClient.Lab.Send("7hello")
        Dim screen = ExamClient.OpenForm(Of 学业水平考试模拟.屏幕)()
        Assert.Equal("hello", screen.Label1.Text.Split(ChrW(0))(0))
        Assert.True(ExamClient.WaitFor(Function() Not screen.Visible, 15))
    End Sub

End Class

Public Class LabTests
    Inherits ExamTest

    <Fact>
    Public Sub LabServerConnectsKeepsTheHeartbeatAndShowsItsMessages()
        Assert.True(ExamClient.WaitFor(Function() ExamClient.Login.Label3.Text = "已连接上机房服务器"))
        Assert.Contains("9", ExamClient.Lab.Received)
        Assert.True(ExamClient.WaitFor(Function() ExamClient.Lab.Received.Any(Function(m) m.StartsWith("2")), 15))
        ' The message window is modal on the window thread, so it is looked at from the message loop.
        Dim screen As 学业水平考试模拟.屏幕 = Nothing
        Dim onWindowThread As Boolean
        ExamClient.WhenShown(GetType(学业水平考试模拟.屏幕)) = Sub(f)
                                                                 screen = f
                                                                 onWindowThread = Not f.InvokeRequired
                                                             End Sub
        ExamClient.Lab.Send("7hello")
        Assert.True(ExamClient.WaitFor(Function() screen IsNot Nothing AndAlso Not screen.Visible, 15))
        Assert.True(onWindowThread)
        ' The lab server's answer to the heartbeat may come in the same read as the message.
        Assert.StartsWith("hello", screen.Label1.Text)
        Assert.InRange(screen.Label2.Left, 0, screen.Width - screen.Label2.Width)
    End Sub

    <Fact>
    Public Sub LabLogInShowsTheMainWindowWithTheModuleBanks()
        ' The main window lists the banks of tiku\ next to the running program, here the test host.
        Dim tiku = Path.Combine(Application.StartupPath, "tiku")
        Dim made = Not Directory.Exists(tiku)
        If made Then Directory.CreateDirectory(tiku) : File.Copy(Path.Combine("tiku", "必修-综合样题.wb"), Path.Combine(tiku, "必修-综合样题.wb"))
        Try
            Assert.True(ExamClient.WaitFor(Function() ExamClient.Lab.Received.Contains("9")))
            ExamClient.Main.Label2.Text = ""
            ExamClient.Lab.Send("4x$R%y$R%12345$R%")
            Assert.True(ExamClient.WaitFor(Function() ExamClient.Main.Label2.Text = "您在本机尚未进行过练习" OrElse ExamClient.Main.Label2.Text = "载入完毕"))
            Assert.False(ExamClient.Login.Visible)
            Assert.True(ExamClient.Main.Visible)
            Dim bank = ExamClient.Main.ListView1.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "必修-综合样题")
            ExamClient.Main.ListView1.SelectedItems.Clear()
            bank.Selected = True
            ExamClient.Click(ExamClient.Main.ListView1)
            Assert.True(ExamClient.WaitFor(Function() ExamClient.Messages.Any(Function(m) m.Contains("您尚未授权"))))
        Finally
            If made Then Directory.Delete(tiku, True)
        End Try
    End Sub

    <Fact>
    Public Sub ForcedLogOutSendsTheLabLogOutAndEndsTheProgram()
        Dim lab As New LabServer.Lab("127.0.0.1", 0)
        Assert.True(EndsAfter(lab, Sub() lab.Send("3")))
        Assert.Contains("4", lab.Received)
    End Sub

    <Fact>
    Public Sub LostLabServerEndsTheProgram()
        Dim lab As New LabServer.Lab("127.0.0.1", 0)
        Assert.True(EndsAfter(lab, AddressOf lab.Disconnect))
    End Sub

    ''' <summary>
    ''' Starts the built program as its own process, as the README does (End in its windows' FormClosing
    ''' ends the process), on the given lab server; once it has connected, does what the lab server does
    ''' and tells whether the program ended within 15 seconds of the 6-second countdown.
    ''' </summary>
    Private Function EndsAfter(lab As LabServer.Lab, labDoes As Action) As Boolean
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "学业水平考试模拟.exe")
        Dim start As New ProcessStartInfo("mono", """" & exe & """") With {.WorkingDirectory = ExamClient.DataFolder(lab), .UseShellExecute = False}
        Using program = Process.Start(start)
            Try
                Assert.True(ExamClient.WaitFor(Function() lab.Received.Contains("9"), 60))
                ' Messages have no framing: a second for the program to read the answer to its 9 alone.
                Threading.Thread.Sleep(1000)
                labDoes()
                Return program.WaitForExit(21000)
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Function

End Class

Imports Session

''' <summary>
''' Checks one result window end to end: how it grades and shows the result, the local save that
''' Form8 charts, the record the exam service returns and the switch between its two views.
''' </summary>
Public Class ResultTests
    Inherits ExamTest

    <Fact>
    Public Sub ResultWindowGradesSavesLocallyAndRecordsTheExamWithTheService()
        ExamClient.LogInAsGuest()
        Dim result As New 学业水平考试模拟.ExamResultForm()
        result.tishu = New Integer(7, 1) {{0, 1}, {0, 0}, {0, 0}, {2, 0}, {2, 1}, {0, 0}, {0, 0}, {2, 2}}
        result.名字 = "张三"
        result.校 = "第一中学"
        result.得分 = 80
        result.套题 = "测试套题"
        result.时间 = 123
        result.Show()
        ' 时间 is taken in seconds: 123 = 2 × 60 + 3 gives 2分3秒.
        Assert.Equal("张三同学，您本次的得分为80分，用时：2分3秒", result.Label1.Text)
        Assert.Equal("B", result.Label2.Text)
        ' The status bar is set after the window shows, so the test waits for its text.
        Assert.True(ExamClient.WaitFor(Function() result.状态栏.Text = "该版本没有成绩上传功能"))

        ' 图表(3) draws the locally saved results; this result appears as a series named by its
        ' paper and attempt count, with one point at 80.
        ExamClient.Main.图表(3)
        Dim saved = ExamClient.Main.Chart1.Series.Single(Function(s) s.Name = "测试套题:1次")
        Assert.Equal(80, saved.Points.Single().YValue)

        ' With the private 载入类型 set to 0, 载入图表 is expected to build pie series "a", where the
        ' paper counts one record from the exam service.
        ExamClient.Main.GetType().GetField("载入类型", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(ExamClient.Main, 0)
        ' On a thread of its own, as Form8 loads it: under Mono a service call made on the window
        ' thread can wait out its timeout for a reply posted back to that thread.
        Dim load As New Threading.Thread(AddressOf ExamClient.Main.载入图表)
        load.Start()
        Assert.True(ExamClient.WaitFor(Function() Not load.IsAlive))
        Dim pie = ExamClient.Main.Chart1.Series("a")
        Assert.Equal(DataVisualization.Charting.SeriesChartType.Pie, pie.ChartType)
        Assert.Equal(1, pie.Points.Single(Function(p) p.Label = "测试套题").YValue)

        ' The button is read as the form's private field and clicked twice, so the two groups swap
        ' and then swap back.
        Dim others As Button = ExamClient.Field(result, "_Button1")
        others.PerformClick()
        Assert.Equal({False, True, "回到我的成绩"}, {result.GroupBox1.Visible, result.GroupBox2.Visible, others.Text})
        others.PerformClick()
        Assert.True(result.GroupBox1.Visible)
        result.Close()
        ' Closing must not raise the message about results not yet uploaded.
        Assert.DoesNotContain(ExamClient.Messages, Function(m) m.Contains("还没有全部上传"))
    End Sub

End Class

Imports Session

''' <summary>
''' Each test logs in as guest through ExamClient, then reads question rows through ExamClient.Row
''' and the shared GlobalState data set and grid.
''' </summary>
Public Class StudyTests
    Inherits ExamTest

    <Fact>
    Public Sub BuiltInPaperLoadsWithReadableTextsAndShuffledOptions()
        ExamClient.LogInAsGuest()
        ExamClient.PickBuiltInPaper()
        ' The assertions below read GlobalState and the rows only after this call.
        ExamClient.Main.初始化题目()
        Assert.Equal(10, GlobalState.AnswerGrid.GetLength(1))
        Dim choice = ExamClient.Row(0)
        Assert.Equal("计算机中存储数据的最小单位是（  ）。", choice("题干"))
        ' 答案 holds a zero-based index: a value of 0 gives Val 0, so the answer text is in 选项1.
        Assert.Equal("位（bit）", choice("选项" & Val(choice("答案")) + 1))
        ' The options are sorted before comparing because they are expected to be shuffled, so
        ' only the set of four texts is fixed.
        Dim options = Enumerable.Range(1, 4).Select(Function(i) CStr(choice("选项" & i))).OrderBy(Function(s) s)
        Assert.Equal({"千字节（KB）", "位（bit）", "字（Word）", "字节（Byte）"}.OrderBy(Function(s) s), options)
        Assert.Equal(0, Val(ExamClient.Row(1)("答案")))
        Assert.StartsWith("阅读下面的材料", ExamClient.Row(2)("题干"))
        Assert.Equal("多媒体-flash样题", ExamClient.Row(3)("题干"))
        Assert.Equal("把图片的亮度调为20，对比度调为30。", GlobalState.ExamDataSet.Tables("操作").Rows(1)("题干"))
        Assert.Equal(15, GlobalState.AnswerGrid(7, 2))
    End Sub

    <Fact>
    Public Sub BankFromTikuNeedsALicenceAndNoPaperNeedsAChoice()
        ExamClient.LogInAsGuest()
        Dim fresh As New 学业水平考试模拟.Form8()
        ExamClient.Click(fresh.PictureBox1)
        Assert.Contains("请先从左侧选取一套题目", ExamClient.Messages.Last())
        ExamClient.Click(fresh.PictureBox2)
        Assert.Equal(2, ExamClient.Messages.Count)
        ExamClient.Main.ListView1.Items.Add("必修-综合样题").Selected = True
        ExamClient.Main.ListView1.Items(0).Selected = False
        ExamClient.Click(ExamClient.Main.ListView1)
        Assert.Contains("您尚未授权", ExamClient.Messages.Last())
        ExamClient.Main.ListView1.Items.RemoveAt(1)
    End Sub

End Class

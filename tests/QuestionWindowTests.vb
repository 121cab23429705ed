Imports Session

''' <summary>
''' Each test opens one question of the built-in paper through zairushiti on a study-mode exam
''' window. That window hides itself while the question's window is open, and a Form2 panel submits
''' the answer or starts it over.
''' </summary>
Public Class QuestionWindowTests
    Inherits ExamTest

    ''' <summary>Opens question n of the built-in paper from the exam window in study mode.</summary>
    Private Function OpenQuestion(n As Integer) As 学业水平考试模拟.Form1
        Dim exam = ExamClient.StartStudy()
        exam.zairushiti(n)
        Return exam
    End Function

    ''' <summary>
    ''' Waits for a visible Form2, the panel that opens alongside the question's window.
    ''' </summary>
    Private Function Panel() As 学业水平考试模拟.Form2
        Return ExamClient.OpenForm(Of 学业水平考试模拟.Form2)()
    End Function

    <Fact>
    Public Sub OperationQuestionsMoveOnRightActionsOnlyAndSubmitTheStepReached()
        Dim exam = OpenQuestion(3)
        Dim sim = ExamClient.OpenForm(Of 学业水平考试模拟.falsh)()
        Assert.False(exam.Visible)
        Assert.Equal("Macromedia Flash Professional 8", sim.Text)
        Assert.True(sim.MenuStrip1.Visible)
        Assert.Same(sim.ContextMenuStrip1, sim.Label1.ContextMenuStrip)
        ' Going back on the first stage and choosing a wrong menu item both leave ImageCount at 0:
        ' only a right action moves on.
        sim.上一题ToolStripMenuItem.PerformClick()
        sim.水彩ToolStripMenuItem.PerformClick()
        Assert.Equal(0, sim.ImageCount)
        sim.插入关键帧ToolStripMenuItem.PerformClick()
        Assert.Equal(1, sim.ImageCount)
        ' After the first right action, question 3's recorded score is 3.
        Assert.Equal(3, GlobalState.AnswerGrid(3, 3))
        sim.TextBox3.Text = "12"
        sim.TextBox3.Text = ""
        ' Closing is refused: the window stays visible, so only the panel ends the question.
        sim.Close()
        Assert.True(sim.Visible)

        ' 下一题 switches stages: the next menu bar and its context menu replace the first ones on
        ' Label1.
        sim.下一题ToolStripMenuItem.PerformClick()
        Assert.True(sim.MenuStrip2.Visible)
        Assert.Same(sim.ContextMenuStrip2, sim.Label1.ContextMenuStrip)
        sim.亮度对比度CToolStripMenuItem.PerformClick()
        Assert.True(sim.Texld1.Visible)
        sim.下一题ToolStripMenuItem1.PerformClick()
        Assert.True(sim.MenuStrip3.Visible)
        sim.幻灯片切换TToolStripMenuItem.PerformClick()
        sim.ComboBox8.SelectedItem = "盒状收缩"
        sim.ComboBox9.SelectedItem = "中速"
        Assert.Equal(2, sim.ImageCount)
        ' The Delete key goes through OnKeyDown as a key press would; afterwards the score is 8
        ' while ImageCount stays at 2.
        GetType(Form).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(sim, {New KeyEventArgs(Keys.Delete)})
        Assert.Equal(8, GlobalState.AnswerGrid(3, 3))
        Assert.Equal(2, sim.ImageCount)

        Dim submit = Panel()
        ' Submitting disposes the simulator, shows the exam window again and stores the step
        ' reached, "2", in 回答 of the 操作 table's first row.
        submit.Button1.PerformClick()
        Assert.True(sim.IsDisposed)
        Assert.True(exam.Visible)
        Assert.Equal("2", GlobalState.ExamDataSet.Tables("操作").Rows(0)("回答"))
    End Sub

    <Fact>
    Public Sub StepScoresFollowTheChosenValueKeepTheHighestAndRestartOnRedo()
        Dim exam = OpenQuestion(4)
        Dim sim = ExamClient.OpenForm(Of 学业水平考试模拟.falsh)()
        Assert.Equal("Adobe Photoshop", sim.Text)
        ' A right action name passed to heduidaan advances to step 1 and scores 2.
        sim.heduidaan("按键11")
        Assert.Equal({1, 2}, {sim.ImageCount, GlobalState.AnswerGrid(3, 4)})
        sim.Texld1.Text = "10"
        sim.Texld2.Text = "30"
        ' A Label1 click with 10 and 30 does not advance; with 20 it reaches step 2 and the score
        ' rises from 2 to 6, so the score follows the chosen value.
        ExamClient.Click(sim.Label1)
        Assert.Equal({1, 2}, {sim.ImageCount, GlobalState.AnswerGrid(3, 4)})
        sim.Texld1.Text = "20"
        ExamClient.Click(sim.Label1)
        Assert.Equal({2, 6}, {sim.ImageCount, GlobalState.AnswerGrid(3, 4)})

        Dim panel = Me.Panel()
        ' Button2 starts the question over: ImageCount goes back to 0, but the score stays at 6
        ' because redoing step 1 (worth 2) cannot lower the highest score reached.
        panel.Button2.PerformClick()
        Assert.Equal(0, sim.ImageCount)
        sim.heduidaan("按键11")
        Assert.Equal({1, 6}, {sim.ImageCount, GlobalState.AnswerGrid(3, 4)})
        ExamClient.Click(panel.CheckBox1)
        Assert.True(exam.Visible)
        Assert.True(GlobalState.ExamDataSet.Tables("操作").Rows(1)("标记"))
    End Sub

    <Fact>
    Public Sub AnalysisQuestionIsScoredByItsKeywords()
        Dim exam = OpenQuestion(2)
        Dim blanks = ExamClient.OpenForm(Of 学业水平考试模拟.tiankong)()
        Assert.StartsWith("阅读下面的材料", blanks.Label2.Text)
        Assert.True(blanks.Button1.Visible)
        blanks.TextBox1.Text = "Cpu"
        blanks.TextBox2.Text = "内存储器"
        Dim panel = Me.Panel()
        ' Button2 clears the blanks before the second try.
        panel.Button2.PerformClick()
        Assert.Equal("", blanks.TextBox1.Text)
        blanks.TextBox1.Text = "中央处理器"
        blanks.TextBox2.Text = "ROM"
        panel.Button1.PerformClick()
        ' With 中央处理器 and ROM the score is 8, yet Label3 still reads 回答错误 because that is less than
        ' full marks.
        Assert.Equal(8, GlobalState.AnswerGrid(3, 2))
        Assert.True(exam.Visible)
        Assert.Equal("回答错误，得8分", exam.Label3.Text)
    End Sub

    <Fact>
    Public Sub KeywordRuleMatchesAnyKeywordIgnoringCase()
        Dim panel As New 学业水平考试模拟.Form2()
        ' The rule "a-*b:*n" gives n points when the answer contains any keyword, case ignored:
        ' "The PROCESSOR" contains "processor", so it scores 2. An empty answer scores 0, and so
        ' does a points part like "two" that is not a number.
        Assert.Equal(2, panel.hedui("cpu-*processor:*2", "The PROCESSOR"))
        Assert.Equal(0, panel.hedui("cpu-*processor:*2", ""))
        Assert.Equal(0, panel.hedui("cpu:*two", "cpu"))
    End Sub

End Class

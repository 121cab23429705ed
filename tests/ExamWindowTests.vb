Imports Session

''' <summary>
''' Both tests start from the client ExamTest shares and use the built-in paper: question 0 is a
''' choice question worth 2 and question 1 is a judgement question.
''' </summary>
Public Class ExamWindowTests
    Inherits ExamTest

    ''' <summary>
    ''' The tests index this array with Val of a row's 答案 value, so that value is taken as a 0-based
    ''' position among the four buttons.
    ''' </summary>
    Private Function Options(exam As 学业水平考试模拟.Form1) As RadioButton()
        Return {exam.RadioButton1, exam.RadioButton2, exam.RadioButton3, exam.RadioButton4}
    End Function

    ''' <summary>
    ''' Selecting a section is expected to refill DataGridView1 straight away, so the rows read next
    ''' belong only to that section.
    ''' </summary>
    Private Function SheetRows(sheet As 学业水平考试模拟.Form4, section As String) As List(Of DataGridViewRow)
        sheet.ListBox1.SelectedItem = section
        Return sheet.DataGridView1.Rows.Cast(Of DataGridViewRow)().ToList()
    End Function

    <Fact>
    Public Sub StudyModeScoresAnswersListsThemAndEndsWithTheTotal()
        Dim exam = ExamClient.StartStudy()
        Assert.Same(exam, GlobalState.LoginWindow)
        Assert.Equal("计算机中存储数据的最小单位是（  ）。", exam.Label2.Text)
        ' Checking the right option is enough to score it: row 3 of AnswerGrid holds question 0's
        ' score, 2 here, and Label3 gives the feedback at once.
        Options(exam)(Val(ExamClient.Row(0)("答案"))).Checked = True
        Assert.Equal(2, GlobalState.AnswerGrid(3, 0))
        Assert.Equal("回答正确，得2分", exam.Label3.Text)

        ' Button2 moves on to question 1 and Button1 moves back, where the earlier choice is
        ' expected to be still checked.
        exam.Button2.PerformClick()
        Assert.Equal(1, exam.tihao)
        Assert.Equal("CPU是计算机的核心部件。", exam.Label2.Text)
        exam.RadioButton2.Checked = True
        Assert.Equal(0, GlobalState.AnswerGrid(3, 1))
        Assert.Equal("回答错误，得0分", exam.Label3.Text)
        ' Marking sets the 標记 column of the question's row, which the answer sheet shows later as
        ' True.
        ExamClient.Click(exam.CheckBox1)
        Assert.True(ExamClient.Row(1)("标记"))
        exam.Button1.PerformClick()
        Assert.Equal(0, exam.tihao)
        Assert.True(Options(exam)(Val(ExamClient.Row(0)("答案"))).Checked)
        ' shijian is expected to count up while the window is open, so the test waits up to 5
        ' seconds for 1.
        Assert.True(ExamClient.WaitFor(Function() exam.shijian >= 1, 5))

        exam.Button3.PerformClick()
        Dim sheet = ExamClient.OpenForm(Of 学业水平考试模拟.Form4)()
        Dim choice = SheetRows(sheet, "信息技术基础-选择题").Single()
        Assert.Equal({"2", "已做"}, {CStr(choice.Cells("得分").Value), CStr(choice.Cells("状态").Value)})
        Dim judge = SheetRows(sheet, "信息技术基础-判断题").Single()
        Assert.Equal({"0", "已做", "True"}, {CStr(judge.Cells("得分").Value), CStr(judge.Cells("状态").Value), CStr(judge.Cells("标记").Value)})
        Assert.Equal("未做", SheetRows(sheet, "信息技术基础-分析题").First().Cells("状态").Value)
        ' The judgement section is selected again so that grid row 0 is question 1; the click on
        ' cell (5, 0) jumps there, setting tihao to 1 and disposing the sheet.
        SheetRows(sheet, "信息技术基础-判断题")
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(sheet.DataGridView1, {New DataGridViewCellEventArgs(5, 0)})
        Assert.Equal(1, exam.tihao)
        Assert.True(sheet.IsDisposed)

        exam.Button3.PerformClick()
        sheet = ExamClient.OpenForm(Of 学业水平考试模拟.Form4)()

        ' Ending study opens a message box, which ExamClient answers and records; the total is 2 +
        ' 0 = 2.
        sheet.Button1.PerformClick()
        Assert.Contains("您本次的得分为2分", ExamClient.Messages.Last())
        Assert.True(ExamClient.Main.Visible)
        Assert.False(exam.Visible)
    End Sub

    <Fact>
    Public Sub ExamModeEndsOnTheResultWindowThenShowsJudgements()
        ExamClient.LogInAsGuest()
        ExamClient.PickBuiltInPaper()
        ExamClient.Click(ExamClient.Main.PictureBox2)
        Dim entry = ExamClient.OpenForm(Of 学业水平考试模拟.denglu)()
        entry.Button1.PerformClick()
        Dim exam = ExamClient.OpenForm(Of 学业水平考试模拟.Form1)()
        Assert.False(entry.Visible)
        Options(exam)(Val(ExamClient.Row(0)("答案"))).Checked = True
        ' In exam mode answering gives no feedback: Label3 stays empty and the sheet hides the 得分
        ' column.
        Assert.Equal("", exam.Label3.Text)

        exam.Button3.PerformClick()
        Dim sheet = ExamClient.OpenForm(Of 学业水平考试模拟.Form4)()
        Assert.False(sheet.DataGridView1.Columns("得分").Visible)
        Dim result As 学业水平考试模拟.ExamResultForm = Nothing
        Dim shown As String() = Nothing
        ' The result window is modal, so this handler runs from ExamClient's timer; closing
        ' through BeginInvoke lets the handler return first, and only then does the modal call
        ' inside Button1's click return.
        ExamClient.WhenShown(GetType(学业水平考试模拟.ExamResultForm)) =
            Sub(f)
                result = f
                shown = {result.Label1.Text, result.Label2.Text}
                f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
            End Sub
        ' PerformClick returns only after the result window has closed, so result and shown are
        ' already set.
        sheet.Button1.PerformClick()
        Assert.NotNull(result)
        Assert.StartsWith("同学，您本次的得分为2分，用时：", shown(0))
        Assert.Equal("D", shown(1))
        ' After the result window the exam window is shown again, now with the feedback that exam
        ' mode held back.
        Assert.True(exam.Visible)
        Assert.Equal("回答正确，得2分", exam.Label3.Text)
        Assert.Equal("检测", GlobalState.ServerAddress)
    End Sub

End Class

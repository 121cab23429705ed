Imports Session
''' <summary>
''' Index of the question on screen, used as the AnswerGrid column by every handler; 显示 sets it.
''' </summary>
Public Class Form1
    Public tihao As Integer = 0
    ''' <summary>
    ''' Seconds elapsed, raised once per Timer1 tick.
    ''' </summary>
    Public shijian As Integer = 0
    ''' <summary>
    ''' When True, 加判断 also writes the right-or-wrong result, as it does when ServerAddress is "检测".
    ''' </summary>
    Public 打开判断 As Boolean = False
    ''' <summary>
    ''' True only while 显示 fills the controls, so 选项_CheckedChanged ignores the Checked changes it
    ''' makes.
    ''' </summary>
    Dim 显示中 As Boolean = False

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GlobalState.LoginWindow = Me
        Timer1.Start()
        zairushiti(0)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        shijian += 1
        ' Integer division gives the minutes and Mod the rest, so 125 seconds shows 用时：2分5秒.
        Label4.Text = "用时：" & shijian \ 60 & "分" & shijian Mod 60 & "秒"
    End Sub

    ''' <summary>
    ''' AnswerGrid row 0 is the ExamDataSet table index and row 1 the row in that table.
    ''' </summary>
    Private Function 题目行(ByVal n As Integer) As DataRow
        ' Columns of AnswerGrid are questions, so n picks both the table and the row.
        Return GlobalState.ExamDataSet.Tables(GlobalState.AnswerGrid(0, n)).Rows(GlobalState.AnswerGrid(1, n))
    End Function

    ''' <summary>
    ''' The 操作 row of question n: AnswerGrid row 4 keeps the question's id.
    ''' </summary>
    Private Function 操作行(ByVal n As Integer) As Integer
        Dim 操作 As DataTable = GlobalState.ExamDataSet.Tables("操作")
        For i As Integer = 0 To 操作.Rows.Count - 1
            If 操作.Rows(i).Item("id") = GlobalState.AnswerGrid(4, n) Then Return i
        Next
        Return 0
    End Function

    Private Sub 显示(ByVal n As Integer)
        Dim 选项 As RadioButton() = {RadioButton1, RadioButton2, RadioButton3, RadioButton4}
        Dim 行 As DataRow = 题目行(n)
        显示中 = True
        tihao = n
        Label1.Text = "第" & n + 1 & "题"
        Label2.Text = 行.Item("题干")
        Label3.Text = ""
        ' Everything is hidden and unchecked first, so a true/false question shows no leftover
        ' third or fourth choice.
        For i As Integer = 0 To 3
            选项(i).Visible = False
            选项(i).Checked = False
        Next
        ' Type 0 shows four choices from 选项1 to 选项4, and type 1 shows only 正确 and 错误; other types
        ' show none.
        Select Case GlobalState.AnswerGrid(0, n)
            Case 0
                For i As Integer = 0 To 3
                    选项(i).Text = 行.Item("选项" & i + 1)
                    选项(i).Visible = True
                Next
            Case 1
                RadioButton1.Text = "正确"
                RadioButton2.Text = "错误"
                RadioButton1.Visible = True
                RadioButton2.Visible = True
        End Select
        ' The saved 回答 is the option index, so "2" checks RadioButton3.
        If GlobalState.AnswerGrid(0, n) <= 1 AndAlso Not IsDBNull(行.Item("回答")) Then 选项(Val(行.Item("回答"))).Checked = True
        CheckBox1.Checked = Not IsDBNull(行.Item("标记")) AndAlso 行.Item("标记")
        显示中 = False
    End Sub

    Public Sub zairushiti(ByVal n As Integer)
        显示(n)
        ' Types 2 to 4 are answered in another window, so this form hides; types 0 and 1 stay
        ' here.
        Select Case GlobalState.AnswerGrid(0, n)
            Case 2
                Dim 分析题 As New tiankong
                分析题.tihao = GlobalState.AnswerGrid(1, n)
                分析题.weizhi = n
                分析题.Show()
                Me.Visible = False
            Case 3, 4
                Dim 操作题 As New falsh
                操作题.QuestionNumber = 操作行(n)
                操作题.Position = n
                操作题.Show()
                Me.Visible = False
        End Select
    End Sub

    Public Sub 加判断(ByVal n As Integer)
        ' For type 4, the answer kept in the 操作 row is copied into this question's row before it
        ' is redisplayed.
        If GlobalState.AnswerGrid(0, n) = 4 Then 题目行(n).Item("回答") = GlobalState.ExamDataSet.Tables("操作").Rows(操作行(n)).Item("回答")
        显示(n)
        If 打开判断 Or GlobalState.ServerAddress = "检测" Then
            ' Row 3 holds the score earned and row 7 the full value; when row 7 is 2, a score of 2
            ' reads 回答正确，得2分.
            If GlobalState.AnswerGrid(3, n) = GlobalState.AnswerGrid(7, n) Then
                Label3.Text = "回答正确，得" & GlobalState.AnswerGrid(3, n) & "分"
            Else
                Label3.Text = "回答错误，得" & GlobalState.AnswerGrid(3, n) & "分"
            End If
        End If
    End Sub

    Private Sub 选项_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged
        ' Skips changes made by 显示 and the unchecking of the old button, so one click is recorded
        ' once.
        If 显示中 Or Not sender.Checked Then Exit Sub
        Dim 回答 As Integer = Array.IndexOf({RadioButton1, RadioButton2, RadioButton3, RadioButton4}, sender)
        Dim 行 As DataRow = 题目行(tihao)
        行.Item("回答") = 回答
        If 回答 = Val(行.Item("答案")) Then
            ' A match scores the full value from row 7, and any other choice scores 0.
            GlobalState.AnswerGrid(3, tihao) = GlobalState.AnswerGrid(7, tihao)
        Else
            GlobalState.AnswerGrid(3, tihao) = 0
        End If
        加判断(tihao)
    End Sub

    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        题目行(tihao).Item("标记") = CheckBox1.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If tihao > 0 Then zairushiti(tihao - 1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If tihao < GlobalState.AnswerGrid.GetLength(1) - 1 Then zairushiti(tihao + 1)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim 答题卡 As New Form4
        For i As Integer = 0 To GlobalState.AnswerGrid.GetLength(1) - 1
            ' At most one entry is added, for the first question whose row 2 is 1.
            If GlobalState.AnswerGrid(2, i) = 1 Then 答题卡.ListBox1.Items.Add(Label12.Text & "-操作题") : Exit For
        Next
        答题卡.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim 解析 As New jiexi
        解析.BankNumber = GlobalState.AnswerGrid(0, tihao)
        解析.timu = GlobalState.AnswerGrid(4, tihao)
        解析.Show()
    End Sub
End Class

' Lets an exam taker review the questions held in GlobalState.AnswerGrid by section and type, then
' finish the session. Picking a ListBox entry fills DataGridView1 with matching questions, their
' done or not-done status, mark and score, all read from GlobalState.ExamDataSet. Clicking column
' 5 reopens one question in the login window. Button1 totals the scores, records changed ones in
' GlobalState.LastInput, then either opens the score page (检测 mode) or uploads and shows the
' result form (考试 mode).
Imports System.Media
Imports Session
Public Class Form4
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ' The last four characters of the entry hold the type, e.g. "信息技术基础(选择)" gives str1
        ' "信息技术基础" and str2 = Mid(text, 8, 2) = "选择".
        If Len(ListBox1.Text) <= 4 Then Exit Sub '判断是否选择
        Dim str1 As String = Mid(ListBox1.Text, 1, Len(ListBox1.Text) - 4)
        Dim bk As Integer
        Dim str2 As String = Mid(ListBox1.Text, Len(ListBox1.Text) - 2, 2)
        DataGridView1.Rows.Clear()
        Dim bux1, bux2, bux3 As Integer
        ' Each case gives up to three type codes to match against AnswerGrid row 0; "操作" accepts
        ' 3, 4 and 2. Any other suffix leaves all three at 0.
        Select Case str2
            Case "选择"
                bux1 = 0
                bux2 = 0
                bux3 = 0
            Case "判断"
                bux1 = 1
                bux2 = 1
                bux3 = 1
            Case "分析"
                bux1 = 2
                bux2 = 2
                bux3 = 2
            Case "操作"
                bux1 = 3
                bux2 = 4
                bux3 = 2
        End Select
        ' Section code compared with AnswerGrid row 2; any name other than "信息技术基础" maps to 1.
        If str1 = "信息技术基础" Then
            bk = 0
        Else
            bk = 1
        End If
        For i As Integer = 0 To GlobalState.AnswerGrid.GetLength(1) - 1
            ' AnswerGrid row 0 is the table index and row 1 the row index into ExamDataSet; row 3
            ' is the score.
            If (GlobalState.AnswerGrid(0, i) = bux1 Or GlobalState.AnswerGrid(0, i) = bux2 Or GlobalState.AnswerGrid(0, i) = bux3) And GlobalState.AnswerGrid(2, i) = bk Then
                DataGridView1.Rows.Add()
                ' The prefix is the grid row count just after adding, so questions are numbered 1,
                ' 2, … within this filtered list.
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("描述").Value = DataGridView1.Rows.Count & "." & GlobalState.ExamDataSet.Tables(GlobalState.AnswerGrid(0, i)).Rows(GlobalState.AnswerGrid(1, i)).Item("题干")
                ' Keeps the AnswerGrid column index so the click handler can reopen the question.
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("id").Value = i
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("得分").Value = GlobalState.AnswerGrid(3, i)
                ' A DBNull 回答 means the question has no answer yet.
                If IsDBNull(GlobalState.ExamDataSet.Tables(GlobalState.AnswerGrid(0, i)).Rows(GlobalState.AnswerGrid(1, i)).Item("回答")) Then
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("状态").Value = "未做"
                Else
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("状态").Value = "已做"
                End If
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("标记").Value = GlobalState.ExamDataSet.Tables(GlobalState.AnswerGrid(0, i)).Rows(GlobalState.AnswerGrid(1, i)).Item("标记")
                DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("转到").Value = "打开试题"
            End If
        Next
    End Sub

    Private Sub Form4_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If GlobalState.ServerAddress = "考试" Then '如果是考试则隐藏得分列
            DataGridView1.Columns("得分").Visible = False
        End If
    End Sub


    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim fandefen As Integer
        Dim strxml As String = ""
        ' For scores 2,0 and earlier ScoreList 0,0 this gives strxml "|2|0", fandefen 2 and adds
        ' "1:2," to LastInput (1-based question numbers).
        For i As Integer = 0 To GlobalState.AnswerGrid.GetLength(1) - 1
            strxml = strxml & "|" & CStr(GlobalState.AnswerGrid(3, i))
            fandefen = fandefen + GlobalState.AnswerGrid(3, i)
            If GlobalState.ScoreList(i) <> GlobalState.AnswerGrid(3, i) Then
                GlobalState.ScoreList(i) = GlobalState.AnswerGrid(3, i)
                GlobalState.LastInput = GlobalState.LastInput & CStr(i + 1) & ":" & GlobalState.AnswerGrid(3, i) & ","
            End If
        Next
        ' Closes this submission's group of changes in LastInput.
        GlobalState.LastInput = GlobalState.LastInput & "|"
        Dim jieguo As String = ""
        If GlobalState.ServerAddress = "检测" Then
            jieguo = "您本次的得分为" & fandefen & "分，确定退出吗？" & vbCrLf & vbCrLf & "由于您使用检测模式，本次测试得分情况将不会上传到反馈服务器"
            If MsgBox(jieguo, MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                GlobalState.ResultWindow.Visible = True
                Dim Form9 As New Form6
                Form9.WebBrowser1.Navigate("http://score.example/old/jilu.asp")
                ' Form6 receives the accumulated LastInput before it is cleared below.
                Form9.zhengque = GlobalState.LastInput
                Form9.Show()
                Form9.Visible = False
                GlobalState.LastInput = ""
                GlobalState.LoginWindow.Close()
                Me.Close()
            End If
        Else '考试模式
            jieguo = "您确定退出吗？"
            If MsgBox(jieguo, MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                '上传得分
                If GlobalState.HomeWindow.slianjie.connected Then
                    ' Message is "5", the total, then strxml, e.g. "52|2|0", sent as UTF-16 bytes;
                    ' nothing is sent when the connection is down.
                    GlobalState.HomeWindow.slianjie.send(System.Text.Encoding.Unicode.GetBytes("5" & fandefen & strxml))
                End If


                Me.Visible = False
                GlobalState.LoginWindow.Visible = False
                Dim Form8 As New ExamResultForm
                Form8.tishu = GlobalState.AnswerGrid
                Form8.账号 = GlobalState.ExamCode
                Form8.名字 = GlobalState.UserName
                Form8.校 = GlobalState.UserPassword
                Form8.得分 = fandefen
                Form8.套题 = GlobalState.LastError
                Form8.时间 = GlobalState.LoginWindow.shijian
                Form8.授权 = GlobalState.PendingAnswer
                ' Modal, so the steps below run only after the result form closes.
                Form8.ShowDialog()
                '重新显示判断题
                GlobalState.LoginWindow.打开判断 = True
                ' Switching to 检测 means later opens of this form keep the score column visible.
                GlobalState.ServerAddress = "检测"
                GlobalState.LoginWindow.Visible = True
                GlobalState.ActiveParseForm.Close()
                GlobalState.LoginWindow.加判断(GlobalState.LoginWindow.tihao)
                Me.Close()
            End If
        End If
       
    End Sub
    Private Sub 转到_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim Y As Integer = e.RowIndex
        Dim X As Integer = e.ColumnIndex
        ' Only column index 5 reacts; the question is found through the stored id cell.
        If (X = 5) Then
            GlobalState.LoginWindow.zairushiti(CInt(DataGridView1.Rows(Y).Cells("id").Value))
            Me.Close()
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub
End Class

' Shows a student's score and letter grade on load, then starts a background thread that checks
' authorization with a web service. That thread saves the set and per-question results to a local
' OleDb database, uploads them, and fills two labels with top-three listings. The worker touches
' controls only through Me.Invoke with the 状态 delegate. 是否已上传完成成绩 decides whether closing asks for
' confirmation, and 授权新, set by the worker, gates 载入成绩, which pages server records into the grid.
' Callers must set the public fields before the form loads, because Load reads them and starts the
' thread.
Imports System.Threading
Imports System.Data.OleDb

Public Class ExamResultForm
    Public Delegate Sub 改变状态(ByVal 省名 As String, ByVal 市名 As String, ByVal 状态 As String)
    Dim 正在显示成绩 As Boolean = False
    Public 账号 As String = "zhanghao"
    Public 授权 As String = ""
    ''' <summary>
    ''' The first index selects a field and the second a question; the code reads fields 0, 3, 4 and
    ''' 7.
    ''' </summary>
    Public tishu(,) As Integer
    Public 得分 As Integer
    Public 名字 As String
    Public 套题 As String
    Public 时间 As Integer
    Public 校 As String
    Dim 授权新 As String
    Dim ceshi As New ServiceReference2.Service1Client
    ''' <summary>
    ''' Created with the form and started in ExamResultForm_Load; a Thread object can be started
    ''' only once.
    ''' </summary>
    Dim 寻找末名线程 As New Thread(AddressOf 传题)
    ''' <summary>
    ''' Stays False until the worker finishes or skips the upload; FormClosing asks for confirmation
    ''' while it is False.
    ''' </summary>
    Dim 是否已上传完成成绩 As Boolean = False
    Dim 改变状态委托 As New 改变状态(AddressOf 状态)
    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Until the On Error GoTo further down, On Error Resume Next skips
    ''' any failing statement and runs the next one, so a failed local insert still lets the upload
    ''' go ahead.
    ''' </summary>
    Public Sub 传题()
        On Error Resume Next
        Dim 省前三 As DataSet
        Dim 错数 As Integer = 0
        Dim 记录L As Integer
        Dim 测试 As New ServiceReference2.Service1Client
        授权新 = 测试.ceshi(Now.Day & "%" & Now.Year & "%" & Now.Month, 账号)
        If 授权 <> 授权新 Then Me.Invoke(改变状态委托, "", "", "验证未通过。您将不能使用网络功能") : 是否已上传完成成绩 = True : 授权新 = "" : 测试.Close() : Exit Sub
        Me.Invoke(改变状态委托, "", "", "正在保存成绩到本地")

        ' OleDb binds ? placeholders by position, so parameters must be added in column order;
        ' their names are not used for matching.
        Dim 删除 As String = "insert into 套题(用户名,套题,得分,长度,时间)values(?,?,?,?,?)"
        Dim OleDbCommand1 As New OleDb.OleDbCommand(删除, Session.GlobalState.UserConnection)
        OleDbCommand1.Parameters.AddWithValue("@用户名", If(Session.GlobalState.ExamCode, ""))
        OleDbCommand1.Parameters.AddWithValue("@套题", If(套题, ""))
        OleDbCommand1.Parameters.AddWithValue("@得分", CStr(得分))
        OleDbCommand1.Parameters.AddWithValue("@长度", CStr(时间))
        OleDbCommand1.Parameters.AddWithValue("@时间", CStr(Now))
        ' The shared connection is opened here and is not closed anywhere in this method.
        Session.GlobalState.UserConnection.Open()
        OleDbCommand1.ExecuteNonQuery()
        Dim 对 As Integer
        ' Writes one 单题 row per question, with 对 = 1 when field 3 equals field 7; for example, 5
        ' and 5 give 1, while 5 and 0 give 0.
        For 记录L = 0 To tishu.GetLength(1) - 1
            If tishu(3, 记录L) = tishu(7, 记录L) Then 对 = 1 Else 对 = 0
            OleDbCommand1.CommandText = "insert into 单题(用户名,题库,题数,得分,正确)values(?,?,?,?,?)"
            ' The same command object is reused, so the previous parameters must be cleared before
            ' the new ones are added.
            OleDbCommand1.Parameters.Clear()
            OleDbCommand1.Parameters.AddWithValue("@用户名", If(Session.GlobalState.ExamCode, ""))
            OleDbCommand1.Parameters.AddWithValue("@题库", CStr(tishu(0, 记录L)))
            OleDbCommand1.Parameters.AddWithValue("@题数", CStr(tishu(4, 记录L)))
            OleDbCommand1.Parameters.AddWithValue("@得分", CStr(tishu(3, 记录L)))
            OleDbCommand1.Parameters.AddWithValue("@正确", CStr(对))
            OleDbCommand1.ExecuteNonQuery()
        Next
        Me.Invoke(改变状态委托, "", "", "成绩已保存到本地..")

        Me.Invoke(改变状态委托, "", "", "正在上传本次成绩..")
        Dim zz As Integer = 测试.记录考试(授权, 账号, 套题, 校, 名字, 时间, 得分)
        Me.Invoke(改变状态委托, "", "", "成绩上传完毕，正在下载前三名成绩...")
        省前三 = 测试.传前3(授权, 账号, 3, 校)
        Dim sf As String = "全省前三名："
        Dim sx As String = "全校前三名"
        ' Rows whose 学校 is 全省 go to sf and all others to sx. 时间 is in seconds, so 125 is shown as
        ' 2分5秒.
        For 记录L = 0 To 省前三.Tables(0).Rows.Count - 1
            If 省前三.Tables(0).Rows(记录L).Item("学校") = "全省" Then
                sf = sf & vbCrLf & 省前三.Tables(0).Rows(记录L).Item("名次") & "  " & 省前三.Tables(0).Rows(记录L).Item("姓名") & "  时间：" & 省前三.Tables(0).Rows(记录L).Item("时间") \ 60 & "分" & 省前三.Tables(0).Rows(记录L).Item("时间") Mod 60 & "秒"
            Else
                sx = sx & vbCrLf & 省前三.Tables(0).Rows(记录L).Item("名次") & "  " & 省前三.Tables(0).Rows(记录L).Item("姓名") & "  时间：" & 省前三.Tables(0).Rows(记录L).Item("时间") \ 60 & "分" & 省前三.Tables(0).Rows(记录L).Item("时间") Mod 60 & "秒"
            End If
        Next
        ' This exits before the labels get sf and sx, which are only passed in the loop below, and
        ' sets the upload flag so closing does not prompt.
        If Session.GlobalState.ScoreTotal <> 1 Then Me.Invoke(改变状态委托, "", "", "该版本没有成绩上传功能") : 是否已上传完成成绩 = True : 测试.Close() : Exit Sub
        ' From here a failing call jumps to 传题出错, which reports that the upload did not finish.
        On Error GoTo 传题出错
        记录L = 0
        Do While 记录L <> tishu.GetLength(1) - 0
            ' sf and sx are sent on every pass; because 状态 ignores empty strings, the later calls
            ' that pass "" leave those labels as they are.
            Me.Invoke(改变状态委托, sf, sx, "前三名载入完毕。正在上传第" & 记录L + 1 & "题得分")
            zz = 测试.记录试题(授权, 账号, tishu(0, 记录L), tishu(4, 记录L), tishu(3, 记录L))
            ' A nonzero reply makes the decrement and the following increment cancel out, so the
            ' same question is sent again.
            If zz <> 0 Then Me.Invoke(改变状态委托, "", "", "成绩没有上传成功!") : 记录L = 记录L - 1
            记录L = 记录L + 1
        Loop
        测试.Close()
        是否已上传完成成绩 = True
        Me.Invoke(改变状态委托, "", "", "成绩已全部上传成功!")
        Exit Sub
传题出错:
        测试.Abort()
        Resume 传题失败
传题失败:
        On Error Resume Next
        Me.Invoke(改变状态委托, "", "", "成绩上传失败!")

    End Sub
    Private Sub ExamResultForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If 是否已上传完成成绩 = False Then
            ' Choosing Cancel keeps the form open; OK lets it close even while the worker may
            ' still be running.
            If MsgBox("您所做的题目还没有全部上传到服务器，继续关闭会导致数据中断，您确定退出吗？", MsgBoxStyle.OkCancel, "数据传输尚未完成") = MsgBoxResult.Cancel Then e.Cancel = True
        End If
    End Sub

    Private Sub ExamResultForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Shuts down the form-level client that 载入成绩 uses; the worker uses its own client.
        ceshi.Abort()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through Invoke. An empty argument leaves its control unchanged, so
    ''' callers can update only the status bar.
    ''' </summary>
    Sub 状态(ByVal 省名 As String, ByVal 市名 As String, ByVal 状态 As String)
        If 省名 <> "" Then Label3.Text = 省名
        If 市名 <> "" Then Label4.Text = 市名
        If 状态 <> "" Then 状态栏.Text = 状态
    End Sub


    Private Sub ExamResultForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        GroupBox2.Top = 15
        GroupBox2.Left = 12
        GroupBox2.Visible = False
        ' The time is split with integer division and Mod; for example, 时间 = 185 gives 3分5秒.
        Label1.Text = 名字 & "同学，您本次的得分为" & 得分 & "分，用时：" & 时间 \ 60 & "分" & 时间 Mod 60 & "秒"
        ' The tests run top to bottom, and each GoTo skips the rest: 90 and above gives A, 75–89
        ' B, 60–74 C, and anything lower D. For example, 80 gives B.
        If 得分 >= 90 Then Label2.Text = "A" : GoTo sss
        If 得分 >= 75 Then Label2.Text = "B" : GoTo sss
        If 得分 >= 60 Then Label2.Text = "C" : GoTo sss
        Label2.Text = "D" : GoTo sss
sss:
        ' Centres Label1 after its text is set, since the text decides the label's width.
        Label1.Left = (Me.Width - Label1.Width) / 2
        寻找末名线程.Start()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Toggles between the own-score panel and the others'-scores panel, relabelling the button to
    ''' match.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If 正在显示成绩 = False Then
            GroupBox1.Visible = False
            GroupBox2.Visible = True
            正在显示成绩 = True
            Button1.Text = "回到我的成绩"
        Else
            GroupBox1.Visible = True
            GroupBox2.Visible = False
            正在显示成绩 = False
            Button1.Text = "别人得了多少分？"
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        载入成绩()
    End Sub
    ''' <summary>
    ''' Asks the service for records using the two NumericUpDown values and reads Tables(1). Any
    ''' failure, including a missing table, shows a message box instead of throwing.
    ''' </summary>
    Public Sub 载入成绩()
        On Error GoTo errorA
        Dim 成绩 As DataSet
        Dim i, m As Integer
        Dim 信息 As String = ""
        ' 授权新 is empty until the worker gets a matching authorization reply, so loading does
        ' nothing before verification or after it fails.
        If 授权新 = "" Then Exit Sub
        成绩 = ceshi.最新记录(授权, 账号, NumericUpDown1.Text, NumericUpDown2.Text)
        ' Blank rows are added first and then filled by index, so the grid row m matches table row
        ' m.
        DataGridView1.Rows.Clear()
        For i = 0 To 成绩.Tables(1).Rows.Count - 1
            DataGridView1.Rows.Add()
        Next
        For m = 0 To 成绩.Tables(1).Rows.Count - 1
            DataGridView1.Rows(m).Cells("学校").Value = 成绩.Tables(1).Rows(m).Item("学校")
            DataGridView1.Rows(m).Cells("姓名").Value = 成绩.Tables(1).Rows(m).Item("姓名")
            DataGridView1.Rows(m).Cells("模块").Value = 成绩.Tables(1).Rows(m).Item("套题")
            DataGridView1.Rows(m).Cells("成绩").Value = 成绩.Tables(1).Rows(m).Item("分数")
            DataGridView1.Rows(m).Cells("用时").Value = 成绩.Tables(1).Rows(m).Item("时间")
            DataGridView1.Rows(m).Cells("日期").Value = 成绩.Tables(1).Rows(m).Item("日期")
        Next


        Exit Sub
errorA:
        MsgBox("成绩载入失败，请稍后再试。")
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Keeps the page value at most 999, and Button4 keeps it at least 1, before reloading.
        If NumericUpDown2.Value < 999 Then NumericUpDown2.Value += 1
        载入成绩()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If NumericUpDown2.Value > 1 Then NumericUpDown2.Value -= 1
        载入成绩()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class

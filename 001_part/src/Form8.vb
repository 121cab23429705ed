Imports System.IO
Imports System.Collections.Generic
Imports System.Net.Sockets
Imports System.Text
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Security.Cryptography
Imports Session

Public Class Form8
    ''' <summary>
    ''' Size computed by 尺寸 from a design-time size and the current scale ratios; each caller copies
    ''' it into a control before the next call overwrites it.
    ''' </summary>
    Dim 界面大小 As Size
    ''' <summary>
    ''' Location computed by 尺寸 alongside 界面大小. It has the same overwrite-before-next-call rule.
    ''' </summary>
    Dim 界面样点 As Point
    ''' <summary>
    ''' Horizontal scale factor: current form width divided by the 898-pixel design width. It is
    ''' stored as text, so VB converts it back to a number wherever it is multiplied.
    ''' </summary>
    Dim 党宽比例 As String
    ''' <summary>
    ''' Vertical scale factor: current form height divided by the 611-pixel design height. It is
    ''' kept as text like the width ratio.
    ''' </summary>
    Dim 党高比例 As String

    ''' <summary>
    ''' Selects which branch 载入图表 runs. The default of 0 loads the system-statistics pie, 1 loads
    ''' the history for the chosen set, and 3 loads the per-set practice averages from the local
    ''' database.
    ''' </summary>
    Dim 载入类型 As Integer = 0
    ''' <summary>
    ''' Phase counter for Timer1_Tick. It cycles 0→1→2→3→0, so each picture box grows on one tick
    ''' and shrinks back on the next.
    ''' </summary>
    Dim 动画状态 As Integer = 0

    ''' <summary>
    ''' Text of the currently selected question set, one question per line as comma-separated
    ''' fields. 载入试题 reparses it each time a mode is started.
    ''' </summary>
    Dim 导入试题来源内置 As String
    ''' <summary>
    ''' Background worker that runs 载入图表. Callers abort it and create a fresh thread each time they
    ''' change 载入类型, because a Thread object cannot be started twice.
    ''' </summary>
    Dim t As Threading.Thread = New Threading.Thread(AddressOf 载入图表)
    ''' <summary>
    ''' Thread entry for 加入检测, which fills the list of question sets and then polls the data
    ''' service.
    ''' </summary>
    Public 数据服务器 As Threading.Thread = New Threading.Thread(AddressOf 加入检测)
    ''' <summary>
    ''' Statistics returned by the service for the pie chart (载入类型 0). It is read by 图表 case 0 on
    ''' the UI thread after 载入图表 assigns it.
    ''' </summary>
    Dim st As DataSet
    ''' <summary>
    ''' Value passed to newtuichu when logging out on close.
    ''' </summary>
    Public 随机码 As Integer
    ''' <summary>
    ''' Becomes True once 载入试题 has parsed a set and False when loading a set fails. Both mode
    ''' buttons refuse to start while it is False.
    ''' </summary>
    Dim ystik As Boolean = False
    Delegate Sub 图表委托(x As Integer)
    Delegate Sub 状态(x As String)
    ''' <summary>
    ''' Delegates let the background thread in 载入图表 marshal chart and status updates onto the UI
    ''' thread through Me.Invoke.
    ''' </summary>
    Private 图表调用 As 图表委托 = AddressOf 图表
    Private zhuantai As 状态 = AddressOf 状态改变
    ''' <summary>
    ''' One adapter is shared by all question-type loads in 初始化题目. Its command text and parameters
    ''' are replaced before each Fill.
    ''' </summary>
    Dim dataadapter As New OleDb.OleDbDataAdapter("select * from 选择", GlobalState.BankConnection)
    ''' <summary>
    ''' Status-line setter, invoked from worker threads through the zhuantai delegate.
    ''' </summary>
    Public Sub 状态改变(x As String)
        Label2.Text = x
    End Sub
    ''' <summary>
    ''' Redraws Chart1 on the UI thread for the mode picked by 载入图表. x uses the same codes as 载入类型.
    ''' </summary>
    Public Sub 图表(x As Integer)
        Select Case x
            ' Pie of the service statistics in st, one slice per row, labelled by 名称 and sized by
            ' 数值.
            Case 0
                Me.Chart1.Series.Clear()
                Me.Chart1.Text = "已做题与未做题对比"
                Me.Chart1.Series.Add("a")

                For i = 0 To st.Tables(0).Rows.Count - 1
                    ' The row named 试题记录数 is left out of the pie.
                    If st.Tables(0).Rows(i).Item("名称") <> "试题记录数" Then
                        Me.Chart1.Series("a").Points.Add(st.Tables(0).Rows(i).Item("数值")).Label = st.Tables(0).Rows(i).Item("名称")
                    End If
                Next
                Me.Chart1.Series("a").ChartType = DataVisualization.Charting.SeriesChartType.Pie
                Me.Label2.Text = "数据成功载入"
            ' Paired columns per question: AnswerGrid row 5 is the first score and row 6 the last,
            ' as filled in by 载入图表 case 1. Cases 1 and 2 draw the same chart.
            Case 1
                Me.Chart1.Series.Clear()
                Me.Chart1.Series.Add("首次考试得分")
                Me.Chart1.Series.Add("末次考试得分")
                ' The Y axis is capped at 8 for per-question scores; case 3 resets it to 100 for
                ' set averages.
                Me.Chart1.ChartAreas(0).AxisY.Maximum = 8
                Me.Chart1.ChartAreas(0).AxisX.Interval = 1
                Me.Chart1.ChartAreas(0).AxisX.IntervalOffset = 1
                Me.Chart1.ChartAreas(0).AxisX.LabelStyle.IsStaggered = True
                Me.Chart1.Series("首次考试得分").ChartType = DataVisualization.Charting.SeriesChartType.Column
                For i As Integer = 0 To GlobalState.AnswerGrid.GetLength(1) - 1
                    Me.Chart1.Series("首次考试得分").Points.Add(GlobalState.AnswerGrid(5, i))
                    Me.Chart1.Series("末次考试得分").Points.Add(GlobalState.AnswerGrid(6, i))
                Next
            Case 2
                Me.Chart1.Series.Clear()
                Me.Chart1.Series.Add("首次考试得分")
                Me.Chart1.Series.Add("末次考试得分")
                Me.Chart1.ChartAreas(0).AxisY.Maximum = 8
                Me.Chart1.ChartAreas(0).AxisX.Interval = 1
                Me.Chart1.ChartAreas(0).AxisX.IntervalOffset = 1
                Me.Chart1.ChartAreas(0).AxisX.LabelStyle.IsStaggered = True
                Me.Chart1.Series("首次考试得分").ChartType = DataVisualization.Charting.SeriesChartType.Column
                For i As Integer = 0 To GlobalState.AnswerGrid.GetLength(1) - 1
                    Me.Chart1.Series("首次考试得分").Points.Add(GlobalState.AnswerGrid(5, i))
                    Me.Chart1.Series("末次考试得分").Points.Add(GlobalState.AnswerGrid(6, i))
                Next
            ' Averages every locally recorded practice of each question set for the current user
            ' from the 套题 table, one column series per set.
            Case 3
                Dim 指令 As String = "select * from 套题 where 用户名=?"
                Dim da As New OleDb.OleDbDataAdapter(指令, GlobalState.UserConnection)
                da.SelectCommand.Parameters.AddWithValue("用户名", If(GlobalState.ExamCode, ""))
                Dim st As DataTable = New DataTable
                da.Fill(st)
                ' With no local records the chart is left as it was and only the status line
                ' changes.
                If st.Rows.Count = 0 Then Label2.Text = "您在本机尚未进行过练习" : Exit Sub
                ' Parset(0,k) is the set name, (1,k) the attempt count and (2,k) the score total,
                ' all held as text. Slot 0 is never filled, so at most 200 distinct sets fit in
                ' slots 1 to 200.
                Dim Parset(2, 200) As String
                Dim av2 As Boolean
                Dim tiku As Integer = 0
                For ia = 0 To st.Rows.Count - 1
                    av2 = False
                    ' Linear search over the slots used so far, including the empty slot 0, to see
                    ' whether this set name has already been seen.
                    For ic = 0 To tiku
                        If st.Rows(ia).Item("套题") = Parset(0, ic) Then

                            ' Val turns the stored text back into a number, so the count and total
                            ' accumulate numerically before being stored as text again.
                            Parset(1, ic) = Val(Parset(1, ic)) + 1
                            Parset(2, ic) = Val(Parset(2, ic)) + st.Rows(ia).Item("得分")
                            av2 = True
                            Exit For
                        End If
                    Next
                    ' A new set name takes the next slot, starting at 1, with count 1 and its
                    ' first score as the total.
                    If av2 = False Then tiku += 1 : Parset(0, tiku) = st.Rows(ia).Item("套题") : Parset(1, tiku) = 1 : Parset(2, tiku) = st.Rows(ia).Item("得分")
                Next
                Me.Chart1.Series.Clear()
                Me.Chart1.ChartAreas(0).AxisY.Maximum = 100
                Me.Chart1.ChartAreas(0).AxisX.Interval = 1
                Me.Chart1.ChartAreas(0).AxisX.IntervalOffset = 1
                Me.Chart1.ChartAreas(0).AxisX.LabelStyle.IsStaggered = True
                For i As Integer = 1 To tiku
                    ' Average per set, for example rows A=80 and A=90 give Parset(1,1)="2" and
                    ' Parset(2,1)="170", so sj=85. Assigning to Long rounds any fraction.
                    Dim sj As Long = Parset(2, i) / Parset(1, i)
                    ' The series name shows the attempt count, for example "A:2次", so each set
                    ' becomes its own legend entry.
                    Dim text1 As String = Parset(0, i) & ":" & Parset(1, i) & "次"
                    Me.Chart1.Series.Add(text1)
                    Me.Chart1.Series(text1).ChartType = DataVisualization.Charting.SeriesChartType.Column
                    Me.Chart1.Series(text1).Points.Add(sj)
                Next
                Me.Label2.Text = "载入完毕"
                Exit Select
        End Select

    End Sub
    ''' <summary>
    ''' Runs on thread t. It fetches data for the branch chosen by 载入类型 and hands drawing back to
    ''' the UI thread. Any exception only shows a status message, and the service client is aborted
    ''' in every path.
    ''' </summary>
    Sub 载入图表()
        Me.Invoke(zhuantai, "连接数据服务器")
        Dim Service As ServiceReference2.Service1Client = Nothing
        Try
            Select Case 载入类型
                Case 0
                    Service = New ServiceReference2.Service1Client
                    Me.Invoke(zhuantai, "正在载入系统信息")
                    ' Fills the field st before invoking 图表(0), which reads it on the UI thread.
                    st = Service.系统设置(0)
                    Me.Invoke(图表调用, 0)
                Case 1
                    Service = New ServiceReference2.Service1Client

                    If GlobalState.PendingAnswer = "" Then Return '安全性问题，避免未注册的用户尝试获取服务器数据
                    Me.Invoke(zhuantai, "正在载入该套题您以往的答题情况")
                    Dim 查询参数 As String = ""
                    查询参数 = GlobalState.AnswerGrid(0, 0) & "." & GlobalState.AnswerGrid(4, 0)
                    For i As Integer = 1 To GlobalState.AnswerGrid.GetLength(1) - 1
                        查询参数 = 查询参数 & "|" & GlobalState.AnswerGrid(0, i) & "." & GlobalState.AnswerGrid(4, i)
                    Next

                    ' The returned DataSet is read as three tables: 0 holds first scores, 1 holds
                    ' last scores (both matched by 类型 and 题号), and 2 holds one row per earlier
                    ' attempt at the whole set.
                    Dim stml As DataSet = Service.载入答题(GlobalState.PendingAnswer, GlobalState.ExamCode, 查询参数, GlobalState.LastError)
                    ' If nothing matches, the chart is still drawn from whatever scores AnswerGrid
                    ' rows 5 and 6 already hold.
                    If stml.Tables(0).Rows.Count = 0 Then Me.Invoke(zhuantai, "这些题您还都没有做过呢") : Me.Invoke(图表调用, 1) : Exit Sub
                    ' Each question takes the score from the first row in each table whose type
                    ' and number equal its own. Questions with no match keep their previous value.
                    For ja = 0 To GlobalState.AnswerGrid.GetLength(1) - 1
                        For jc = 0 To stml.Tables(0).Rows.Count - 1
                            If GlobalState.AnswerGrid(0, ja) = stml.Tables(0).Rows(jc).Item("类型") And GlobalState.AnswerGrid(4, ja) = stml.Tables(0).Rows(jc).Item("题号") Then
                                GlobalState.AnswerGrid(5, ja) = stml.Tables(0).Rows(jc).Item("得分") : Exit For
                            End If
                        Next
                        For jc = 0 To stml.Tables(1).Rows.Count - 1
                            If GlobalState.AnswerGrid(0, ja) = stml.Tables(1).Rows(jc).Item("类型") And GlobalState.AnswerGrid(4, ja) = stml.Tables(1).Rows(jc).Item("题号") Then
                                GlobalState.AnswerGrid(6, ja) = stml.Tables(1).Rows(jc).Item("得分") : Exit For
                            End If
                        Next
                    Next
                    Me.Invoke(图表调用, 1)
                    ' Table 2 drives the status summary, and LastError holds the set name chosen
                    ' in ListView1_Click.
                    Dim jishu As Integer = stml.Tables(2).Rows.Count
                    If jishu = 0 Then Me.Invoke(zhuantai, "未查到<" & GlobalState.LastError & ">的历史记录。") : Exit Sub



                    ' sjj lists the attempt scores joined by "、". sja keeps the running total as
                    ' text, and VB converts it to a number for each addition.
                    Dim sjj As String = stml.Tables(2).Rows(0).Item(0)
                    Dim sja As String = Val(stml.Tables(2).Rows(0).Item(0))
                    For jh = 1 To jishu - 1
                        sjj = sjj & "、" & stml.Tables(2).Rows(jh).Item(0)
                        sja = sja + Val(stml.Tables(2).Rows(jh).Item(0))
                    Next
                    ' The \ 1 step turns the mean into a whole number, for example scores 80, 85
                    ' and 90 give 255 / 3 = 85.
                    Dim sjk As String = Val(sja / jishu) \ 1
                    Me.Invoke(zhuantai, "本套题您做过" & jishu & "次，得分分别为：" & sjj & ".均分为" & sjk & "分。")
                Case 2
                Case 3
                    ' Case 3 needs no service data because 图表(3) reads the local user database
                    ' itself.
                    Me.Invoke(图表调用, 3)
            End Select


        Catch ex As Exception
            Me.Invoke(zhuantai, "数据服务器有点累，但不影响您做题使用")
        Finally
            ' Abort closes the client in every path, including the early Return and Exit Sub
            ' exits.
            If Service IsNot Nothing Then Service.Abort()
        End Try
    End Sub

    ''' <summary>
    ''' Scales a design-time rectangle laid out at 898×611 into 界面大小 and 界面样点. For example, a form
    ''' 1796 wide gives ratio 2, so width 350 becomes 700 and x 366 becomes 732.
    ''' </summary>
    Public Sub 尺寸(ByVal 宽度 As Integer, ByVal 高度 As Integer, xzhou As Integer, yzhou As Integer)
        界面大小.Width = 宽度 * 党宽比例
        界面大小.Height = 高度 * 党高比例
        界面样点.X = xzhou * 党宽比例
        界面样点.Y = yzhou * 党高比例
    End Sub
    ''' <summary>
    ''' Runs the same logout sequence as FormClosing, but it only reports failure because disposal
    ''' cannot be cancelled. The End statement then terminates the whole application.
    ''' </summary>
    Private Sub Form8_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Dim m As Integer
        Try
            ' In the lab-service mode it only sends "4", encoded as UTF-16, to the connection held
            ' by the home window. The server logout below runs only when that mode is off.
            If GlobalState.HomeWindow.机房服务开启 And GlobalState.HomeWindow.slianjie.connected Then GlobalState.HomeWindow.slianjie.Send(Encoding.Unicode.GetBytes("4"))
            If GlobalState.LoginStatus = "已登陆" And GlobalState.HomeWindow.机房服务开启 = False Then
                Dim lv As String
                Dim wdf As String
                Dim key As String
                lv = Trim(GlobalState.SessionId)
                wdf = "aab"

                ' The XOR key is the day, the trimmed exam code and the month concatenated, for
                ' example day 5, code "abc", month 3 gives "5abc3". The server must build the same
                ' key on the same date.
                key = Now.Day & Trim(GlobalState.ExamCode) & Now.Month
                lv = Cryptography2.XorTextHelper.XorStrings(lv, key)
                wdf = Cryptography2.XorTextHelper.XorStrings(wdf, key)

                ' m is preset so that only a 0 actually returned by newtuichu triggers the failure
                ' message.
                m = 11111
                Dim b As ServiceReference3.IService1 = New ServiceReference3.Service1Client()
                m = b.newtuichu(GlobalState.ExamCode, lv, 随机码, wdf)
                If m = 0 Then MsgBox("未能成功退出，可能您的网络有问题")

            End If
            End
        Catch ex As Exception
            MsgBox("网络正忙，未能及时退出，请片刻后再关闭" & vbCrLf & "如果未能正常关闭，可能会影响你下次登陆")
        End Try


    End Sub

    ''' <summary>
    ''' Intentionally empty; the close logic lives in FormClosing and Disposed.
    ''' </summary>
    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    ''' <summary>
    ''' Logs the user out before the window closes. If newtuichu returns 0 or throws, e.Cancel keeps
    ''' the form open so the user can retry; otherwise End stops the application.
    ''' </summary>
    Private Sub Form8_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim m As Integer
        Try
            ' As in Form8_Disposed, lab mode only notifies the connection with "4" and skips the
            ' server logout.
            If GlobalState.HomeWindow.机房服务开启 And GlobalState.HomeWindow.slianjie.connected Then GlobalState.HomeWindow.slianjie.Send(Encoding.Unicode.GetBytes("4"))
            If GlobalState.LoginStatus = "已登陆" And GlobalState.HomeWindow.机房服务开启 = False Then
                Dim lv As String
                Dim key As String
                lv = Trim(GlobalState.SessionId)


                key = Now.Day & Trim(GlobalState.ExamCode) & Now.Month
                lv = Cryptography2.XorTextHelper.XorStrings(lv, key)
                ' The default PIN is XOR-ed with the same date-based key as the session id.
                Dim pin As String = Cryptography2.XorTextHelper.XorStrings(GlobalState.DefaultPin, key)
                m = 11111
                Dim b As New ServiceReference3.Service1Client()
                m = b.newtuichu(GlobalState.ExamCode, lv, 随机码, pin)
                b.Abort()

                ' A 0 from the service means the logout was not recorded, so closing is cancelled.
                If m = 0 Then MsgBox("未能成功退出，请务必用本电脑再登陆并正常退出一次，否则可能导致不能登陆") : e.Cancel = True
            End If
            End
        Catch ex As Exception
            MsgBox("网络正忙，未能及时退出，请片刻后再关闭" & vbCrLf & "如果未能正常关闭，可能会影响你下次登陆")
            ' Network errors also cancel the close rather than exiting without a logout.
            e.Cancel = True
        End Try
    End Sub

    Private Sub Form8_Leave(sender As Object, e As EventArgs) Handles Me.Leave

    End Sub

    ''' <summary>
    ''' Hides this window and shows the shouye page, then lays out the controls for the current size
    ''' and shows a placeholder pie. It starts thread t with 载入类型 0 to load real statistics. Errors
    ''' in this block are ignored, and the home window is always restored and focused.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Registers this form globally so other windows can return to it.
            GlobalState.ResultWindow = Me
            Me.Visible = False
            Dim is1 As New shouye
            is1.Show()
            ' Creates c:\ks if it is missing. Otherwise the rename normalises the folder name's
            ' letter case.
            If Directory.Exists("c:\ks") = False Then Directory.CreateDirectory("c:\ks") Else Rename("c:\KS", "c:\ks")
            党宽比例 = (Me.Width / 898)
            党高比例 = (Me.Height / 611)
            尺寸(350, 564, 0, 0)
            ' The list occupies the left strip. The chart, status labels, the two mode buttons and
            ' the description label are placed from their 898×611 design rectangles, the same as
            ' in Form8_SizeChanged.
            Me.ListView1.Location = 界面样点
            Me.ListView1.Size = 界面大小
            尺寸(512, 282, 366, 1)

            Me.Chart1.Location = 界面样点
            Me.Chart1.Size = 界面大小

            ' Label2 (status) and Label3 sit 10 and 60 pixels below the chart's scaled bottom
            ' edge.
            Me.Label2.Left = Me.Chart1.Left
            Me.Label2.Top = Me.Chart1.Top + Me.Chart1.Height + 10
            Me.Label3.Left = Me.Chart1.Left
            Me.Label3.Top = Me.Chart1.Top + Me.Chart1.Height + 60

            尺寸(154, 75, 399, 400)
            Me.PictureBox1.Size = 界面大小
            Me.PictureBox1.Location = 界面样点
            尺寸(154, 75, 657, 400)
            Me.PictureBox2.Size = 界面大小
            Me.PictureBox2.Location = 界面样点
            尺寸(508, 33, 370, 531)
            Me.Label1.Size = 界面大小
            Me.Label1.Location = 界面样点

            GlobalState.ResultWindow = Me
            ' Three equal slices stand in until 载入图表 replaces them with service data.
            Me.Chart1.Series.Clear()
            Me.Chart1.Text = "已做题与未做题对比"
            Me.Chart1.Series.Add("a")
            Me.Chart1.Series("a").Points.Add(150).Label = "多媒体技术应用"
            Me.Chart1.Series("a").Points.Add(150).Label = "网络技术应用"
            Me.Chart1.Series("a").Points.Add(150).Label = "算法与程序设计"
            Me.Chart1.Series("a").ChartType = DataVisualization.Charting.SeriesChartType.Pie
            ' 载入类型 is still 0 here, so the thread loads the system-statistics pie.
            t.Start()
        Catch ex As Exception

        End Try
        GlobalState.HomeWindow.WindowState = FormWindowState.Normal
        GlobalState.HomeWindow.Focus()
    End Sub

    ''' <summary>
    ''' Loads the clicked question set into 导入试题来源内置 and restarts the history chart for it. Any
    ''' failure, including a click with nothing selected, clears ystik and shows the error in
    ''' Label1.
    ''' </summary>
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        Try
            ' The set name is kept in LastError; 载入图表 sends it to the service and quotes it in the
            ' "no history" message.
            GlobalState.LastError = ListView1.SelectedItems(0).Text
            ' The built-in set is embedded text, one question per line in the form
            ' "type,id,flag,name,fifth field". 载入试题 reads it the same way as a .wb file.
            If ListView1.SelectedItems(0).Text = "内置题库" Then

                导入试题来源内置 = "0,2,0,选择题样题,2" & vbCrLf &
                "1,1,0,判断题样题。,2" & vbCrLf & "2,1,0,分析题样题,15" & vbCrLf &
                "4,27,1,多媒体-flash样题,6" & vbCrLf &
                "4,28,1,多媒体-photoshop样题,6" & vbCrLf &
                "4,21,1,多媒体-ppt样题,8" & vbCrLf &
                "4,2,1,网络技术-搜索样题,6" & vbCrLf &
                "4,10,1,网络技术-网络设置样题,6" & vbCrLf &
                "4,11,1,网络技术-网页制作样题,8" & vbCrLf &
                "2,24,1,算法-补写程序样题,6"
                载入试题(导入试题来源内置)
                ' Users without an exam code can practise the built-in set but get no history
                ' chart.
                If GlobalState.ExamCode = "" Then Label2.Text = "未注册用户无法使用数据分析图表" : Exit Sub
                ' The previous chart thread is stopped and replaced, because a finished or running
                ' Thread cannot be restarted.
                t.Abort()
                t = New Threading.Thread(AddressOf 载入图表)
                载入类型 = 1
                t.Start()
                Exit Sub
            End If
            ' Only users whose StudentName is 已授权 may open sets from the tiku folder, read as
            ' tiku\<list text>.wb.
            If GlobalState.StudentName = "已授权" Then
                导入试题来源内置 = My.Computer.FileSystem.ReadAllText(GlobalState.AppDirectory & "\tiku\" & ListView1.SelectedItems(0).Text & ".wb")
            Else
                MsgBox("您尚未授权，抱歉只能使用内置题库" & vbCrLf & "请移步 http://shop.example 购买" & vbCrLf & "活动正在进行中", , "未授权") : Exit Sub
            End If

            载入试题(导入试题来源内置)
            ' As for the built-in set, the chart thread is restarted in mode 1 for the newly
            ' loaded set.
            t.Abort()
            t = New Threading.Thread(AddressOf 载入图表)
            载入类型 = 1
            t.Start()

        Catch ex As Exception
            ystik = False
            Label1.Text = "获取题目失败，" & ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Parses a question set into the shared arrays and marks a set as loaded. Per line,
    ''' AnswerGrid(0) is the type code, (1) and (4) are both the id, (2) is the third field, (7) is
    ''' the fifth field, and OptionGrid(0) is the name. Row 1 is later rewritten by 初始化题目, and row 4
    ''' keeps the original id.
    ''' </summary>
    Sub 载入试题(filereader As String)
        ystik = True
        ' Text ending with CRLF yields an empty last element, which is dropped so it does not
        ' become a question.
        Dim c() As String = Split(filereader, vbCrLf)
        Dim zhiduan As Integer = c.Length - 1
        If c(zhiduan) = "" Then zhiduan -= 1
        ' zhiduan is the last question index, so every array gets zhiduan + 1 columns. ReDim
        ' discards previous contents, including scores in rows 5 and 6.
        ReDim GlobalState.AnswerGrid(7, zhiduan)
        ReDim GlobalState.ScoreList(zhiduan)
        ReDim GlobalState.OptionGrid(2, zhiduan)
        For i As Integer = 0 To zhiduan
            Dim 答题() As String = Split(c(i), ",")
            GlobalState.AnswerGrid(0, i) = 答题(0)
            GlobalState.AnswerGrid(1, i) = 答题(1)
            GlobalState.AnswerGrid(2, i) = 答题(2)
            GlobalState.AnswerGrid(4, i) = 答题(1)
            GlobalState.OptionGrid(0, i) = 答题(3)
            ' Val of a non-numeric fifth field is 0.
            GlobalState.AnswerGrid(7, i) = Val(答题(4))
            ' With a zero value it falls back to the single character just before the last one on
            ' the line. For a line ending in "15" this is 1.
            If GlobalState.AnswerGrid(7, i) = 0 Then GlobalState.AnswerGrid(7, i) = Val(Mid(c(i), Len(c(i)) - 1, 1))
        Next
        载入类型 = 1


    End Sub

    ''' <summary>
    ''' Moving over the form, outside the buttons, restores both mode images to their idle versions.
    ''' </summary>
    Private Sub Form8_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        PictureBox1.Image = My.Resources.学习模式1
        PictureBox2.Image = My.Resources.考试模式1
    End Sub

    Private Sub Form1_RightToLeftLayoutChanged(sender As Object, e As EventArgs) Handles Me.RightToLeftLayoutChanged

    End Sub

    Private Sub Form8_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub

    ''' <summary>
    ''' Repeats the scaled layout from Form1_Load whenever the window is resized, so the controls
    ''' keep their design proportions.
    ''' </summary>
    Private Sub Form8_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        党宽比例 = (Me.Width / 898)
        党高比例 = (Me.Height / 611)
        尺寸(350, 564, 0, 0)
        Me.ListView1.Location = 界面样点
        Me.ListView1.Size = 界面大小
        尺寸(512, 282, 366, 1)

        Me.Chart1.Location = 界面样点
        Me.Chart1.Size = 界面大小

        Me.Label2.Left = Me.Chart1.Left
        Me.Label2.Top = Me.Chart1.Top + Me.Chart1.Height + 10
        Me.Label3.Left = Me.Chart1.Left
        Me.Label3.Top = Me.Chart1.Top + Me.Chart1.Height + 60

        尺寸(154, 75, 399, 400)
        Me.PictureBox1.Size = 界面大小
        Me.PictureBox1.Location = 界面样点
        尺寸(154, 75, 657, 400)
        Me.PictureBox2.Size = 界面大小
        Me.PictureBox2.Location = 界面样点
        尺寸(508, 33, 370, 531)
        Me.Label1.Size = 界面大小
        Me.Label1.Location = 界面样点

    End Sub
    ''' <summary>
    ''' Thread entry that lists the .wb question sets for the user's class. It starts the local
    ''' practice chart (载入类型 3) and then asks the service for the value in PendingAnswer. 载入图表 mode
    ''' 1 refuses to contact the server until that value is non-empty.
    ''' </summary>
    Sub 加入检测()

        ' Starts with one empty slot. ReDim Preserve grows the array by one element per matching
        ' file.
        Dim s As String() = New String(0) {}
        Dim i As Integer = 0
        Dim Dir = New DirectoryInfo(Application.StartupPath & "\tiku\")
        Dim Filename As FileInfo
        For Each Filename In Dir.GetFiles()
            ' Keeps files whose last three characters are ".wb" and stores the name without them,
            ' for example 必修样题.wb becomes 必修样题.
            If Mid(Filename.Name, Len(Filename.Name) - 2, 3) = ".wb" Then
                ReDim Preserve s(i)
                s(i) = Mid(Filename.Name, 1, (Len(Filename.Name) - 3))
                i += 1
            End If
        Next
        ' Sorting groups names that share their two-character prefix.
        Array.Sort(s)
        Dim 行号 As String = ""
        ' ListView changes must happen on the UI thread, so the whole fill runs inside Me.Invoke.
        Me.Invoke(New MethodInvoker(Sub()
        For i = 0 To s.Length - 1
            行号 = Mid(s(i), 1, 2)
            ' A set is shown when its first two characters equal the first two of ClassName, or
            ' when it starts with 必修.
            If Mid(GlobalState.ClassName, 1, 2) = 行号 Or 行号 = "必修" Then
                Dim lvItem As Integer = ListView1.Items.Add(s(i), 0).Index
                Dim 种数 As Integer
                ' The prefix chooses the list group: 多媒 goes to group 1, 网络 to 2, 算法 to 3, and any
                ' other prefix to group 4 with image 1. ListView1 must already have at least five
                ' groups.
                Select Case 行号
                    Case "多媒"
                        种数 = 1
                    Case "算法"
                        种数 = 3
                    Case "网络"
                        种数 = 2
                    Case Else
                        种数 = 4
                        ListView1.Items(lvItem).ImageIndex = 1
                End Select

                ListView1.Items(lvItem).Group = ListView1.Groups(种数)

            End If

        Next
        End Sub))
        ' Replaces the chart thread so the local practice averages are drawn once the list is
        ' filled.
        t.Abort()
        t = New Threading.Thread(AddressOf 载入图表)
        载入类型 = 3
        t.Start()

        ' The client is created outside the loop and reused for each retry.
        Dim aser As New ServiceReference2.Service1Client


        Dim j As Integer = 1

        ' Calls ceshi with a date string such as "5%2024%3" and the exam code until it returns a
        ' non-empty value. Any exception stores an empty value and stops polling, which leaves
        ' server history disabled.
        Do Until GlobalState.PendingAnswer <> ""
            Try
                GlobalState.PendingAnswer = aser.ceshi(Now.Day & "%" & Now.Year & "%" & Now.Month, GlobalState.ExamCode)
            Catch ex As Exception
                GlobalState.PendingAnswer = ""
                Exit Do
            End Try

        Loop


    End Sub

    Private Sub ListView1_ControlRemoved(sender As Object, e As ControlEventArgs) Handles ListView1.ControlRemoved

    End Sub
    Dim 计时次数 As Integer = 0

    Private Sub ListView1_DockChanged(sender As Object, e As EventArgs) Handles ListView1.DockChanged

    End Sub

    Private Sub ListView1_HandleCreated(sender As Object, e As EventArgs) Handles ListView1.HandleCreated

    End Sub


    ''' <summary>
    ''' Each tick runs one phase of a pulse on the mode buttons. A picture box grows 2 pixels on
    ''' every side and shrinks back on the next tick, so their layout is unchanged after each pair
    ''' of ticks.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Select Case 动画状态
            Case 0
                Me.PictureBox1.Left -= 2
                Me.PictureBox1.Top -= 2
                Me.PictureBox1.Width += 4
                Me.PictureBox1.Height += 4
                动画状态 = 1
            Case 1
                Me.PictureBox1.Left += 2
                Me.PictureBox1.Top += 2
                Me.PictureBox1.Width -= 4
                Me.PictureBox1.Height -= 4
                动画状态 = 2
            Case 2
                Me.PictureBox2.Left -= 2
                Me.PictureBox2.Top -= 2
                Me.PictureBox2.Width += 4
                Me.PictureBox2.Height += 4
                动画状态 = 3
            Case 3
                Me.PictureBox2.Left += 2
                Me.PictureBox2.Top += 2
                Me.PictureBox2.Width -= 4
                Me.PictureBox2.Height -= 4
                动画状态 = 0
        End Select
        计时次数 += 1
        ' After 12900 ticks both this form and the home window are closed.
        If 计时次数 >= 12900 Then
            Me.Close()
            GlobalState.HomeWindow.Close()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the exam DataSet for the question set in AnswerGrid. It creates or empties one
    ''' table per question type, loads only the listed ids from the question bank, and prepares each
    ''' table with its init routine. It then replaces each AnswerGrid(1,i) id with that question's
    ''' row index, so 载入试题 must run first on every call.
    ''' </summary>
    Public Sub 初始化题目()
        ' Columns are cleared as well as rows because Fill rebuilds the schema, and each init
        ' routine adds 回答, 抽中 and 标记 again. A duplicate column name would throw.
        If IsNothing(GlobalState.ExamDataSet.Tables("选择")) = False Then
            GlobalState.ExamDataSet.Tables("选择").Clear()
            GlobalState.ExamDataSet.Tables("选择").Columns.Clear()
        Else
            GlobalState.ExamDataSet.Tables.Add("选择")
        End If
        If IsNothing(GlobalState.ExamDataSet.Tables("判断")) = False Then
            GlobalState.ExamDataSet.Tables("判断").Clear()
            GlobalState.ExamDataSet.Tables("判断").Columns.Clear()
        Else
            GlobalState.ExamDataSet.Tables.Add("判断")
        End If
        If IsNothing(GlobalState.ExamDataSet.Tables("分析")) = False Then
            GlobalState.ExamDataSet.Tables("分析").Clear()
            GlobalState.ExamDataSet.Tables("分析").Columns.Clear()
        Else
            GlobalState.ExamDataSet.Tables.Add("分析")
        End If
        '添加操作
        If IsNothing(GlobalState.ExamDataSet.Tables("操作")) = False Then
            GlobalState.ExamDataSet.Tables("操作").Clear()
            GlobalState.ExamDataSet.Tables("操作").Columns.Clear()
        Else
            GlobalState.ExamDataSet.Tables.Add("操作")
        End If
        ' 外接 is not filled from the database, so its columns are created only once and later calls
        ' just remove its rows.
        If IsNothing(GlobalState.ExamDataSet.Tables("外接")) = False Then
            GlobalState.ExamDataSet.Tables("外接").Clear()
        Else
            GlobalState.ExamDataSet.Tables.Add("外接")
            GlobalState.ExamDataSet.Tables("外接").Columns.Add("id")
            GlobalState.ExamDataSet.Tables("外接").Columns.Add("题干")
            GlobalState.ExamDataSet.Tables("外接").Columns.Add("回答")
            GlobalState.ExamDataSet.Tables("外接").Columns.Add("抽中")
            GlobalState.ExamDataSet.Tables("外接").Columns.Add("标记", GetType(Boolean))
        End If
        '选择-----------
        Dim xuanze1 As String = "select * from 选择 where id = 0"
        ' Each query starts with "where id = 0" so it stays valid when a type has no questions.
        ' Every further question appends "or id = ?", which is matched by position to the ids
        ' collected below.
        Dim panduan As String = "select * from 判断 where id = 0"
        Dim fenxi As String = "select * from 分析 where id = 0"
        Dim caozuo As String = "select * from 操作 "
        Dim waijie As String = ""
        Dim xuanzeId As New List(Of Double)
        Dim panduanId As New List(Of Double)
        Dim fenxiId As New List(Of Double)
        ' Type codes route each question: 0 to 选择, 1 to 判断, 2 to 分析, and 4 adds a row to 外接 with
        ' the id and name from the set file.
        For i As Integer = 0 To GlobalState.AnswerGrid.GetLength(1) - 1

            Select Case GlobalState.AnswerGrid(0, i)
                Case 0
                    xuanze1 = xuanze1 & " or id = ?"
                    xuanzeId.Add(CDbl(GlobalState.AnswerGrid(1, i)))
                Case 1
                    panduan = panduan & " or id = ?"
                    panduanId.Add(CDbl(GlobalState.AnswerGrid(1, i)))
                Case 2
                    fenxi = fenxi & " or id = ?"
                    fenxiId.Add(CDbl(GlobalState.AnswerGrid(1, i)))
                Case 4
                    GlobalState.ExamDataSet.Tables("外接").Rows.Add()
                    GlobalState.ExamDataSet.Tables("外接").Rows(GlobalState.ExamDataSet.Tables("外接").Rows.Count - 1).Item("id") = GlobalState.AnswerGrid(1, i)
                    GlobalState.ExamDataSet.Tables("外接").Rows(GlobalState.ExamDataSet.Tables("外接").Rows.Count - 1).Item("题干") = GlobalState.OptionGrid(0, i)
            End Select
        Next
        ' The command text and its positional parameters must be replaced together before each
        ' Fill, because the adapter is shared across types.
        dataadapter.SelectCommand.CommandText = xuanze1
        设置题号参数(xuanzeId)
        dataadapter.Fill(GlobalState.ExamDataSet, "选择")
        chushihuaxuanze()
        dataadapter.SelectCommand.CommandText = panduan
        设置题号参数(panduanId)
        dataadapter.Fill(GlobalState.ExamDataSet, "判断")
        chushihuapanduan()
        dataadapter.SelectCommand.CommandText = fenxi
        设置题号参数(fenxiId)
        dataadapter.Fill(GlobalState.ExamDataSet, "分析")
        InitAnalysisItems()
        dataadapter.SelectCommand.CommandText = caozuo
        设置题号参数(New List(Of Double))
        dataadapter.Fill(GlobalState.ExamDataSet, "操作")
        InitOperationItems()
        ' Maps each question's bank id to its row index in its type's table, the table being
        ' looked up with the question's type code from column 0. Row 3 is reset to 0 for every
        ' question.
        For i As Integer = 0 To GlobalState.AnswerGrid.GetLength(1) - 1
            GlobalState.AnswerGrid(3, i) = 0
            For iv As Integer = 0 To GlobalState.ExamDataSet.Tables(GlobalState.AnswerGrid(0, i)).Rows.Count - 1
                If GlobalState.ExamDataSet.Tables(GlobalState.AnswerGrid(0, i)).Rows(iv).Item("id") = GlobalState.AnswerGrid(1, i) Then GlobalState.AnswerGrid(1, i) = iv : Exit For
            Next
        Next
    End Sub
    ''' <summary>
    ''' Resets the shared adapter's parameters to one positional value per id. OleDb matches "?"
    ''' markers by order, so the list order must equal the order in which the markers were appended.
    ''' </summary>
    Private Sub 设置题号参数(题号 As List(Of Double))
        dataadapter.SelectCommand.Parameters.Clear()
        For Each v As Double In 题号
            dataadapter.SelectCommand.Parameters.AddWithValue("id", v)
        Next
    End Sub
    ''' <summary>
    ''' Study mode: reloads and prepares the selected set, flags the mode as 检测 and opens Form1.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        If ystik = False Then Label1.Text = "获取题目失败，您尚未选择题目。请先从左侧列表选择一份题目" : MsgBox("请先从左侧选取一套题目") : Exit Sub
        载入试题(导入试题来源内置)
        初始化题目()
        ' ServerAddress carries the chosen mode (检测 or 考试) to the window opened next.
        GlobalState.ServerAddress = "检测"
        Dim denglu1 As New Form1
        denglu1.Show()
        denglu1.Label12.Text = GlobalState.ClassName
        denglu1.Label19.Text = "三叶草"
        Me.Visible = False
    End Sub
    ''' <summary>
    ''' Adds the working columns, decrypts each 题干 with an addmi built from the row's id, and marks
    ''' every row's 抽中 as 0.
    ''' </summary>
    Sub InitOperationItems()
        GlobalState.ExamDataSet.Tables("操作").Columns.Add("回答")
        GlobalState.ExamDataSet.Tables("操作").Columns.Add("抽中")
        GlobalState.ExamDataSet.Tables("操作").Columns.Add("标记", GetType(Boolean))
        For i As Integer = 0 To GlobalState.ExamDataSet.Tables("操作").Rows.Count - 1
            Dim addmi1 As New addmi(GlobalState.ExamDataSet.Tables("操作").Rows(i).Item("id"))
            GlobalState.ExamDataSet.Tables("操作").Rows(i).Item("题干") = addmi1.DecryptData(GlobalState.ExamDataSet.Tables("操作").Rows(i).Item("题干"))
            GlobalState.ExamDataSet.Tables("操作").Rows(i).Item("抽中") = 0
        Next
    End Sub
    ''' <summary>
    ''' Adds the working columns, decrypts both 题干 and 问题 with the row's id, and marks every row's
    ''' 抽中 as 0.
    ''' </summary>
    Sub InitAnalysisItems()
        GlobalState.ExamDataSet.Tables("分析").Columns.Add("回答")
        GlobalState.ExamDataSet.Tables("分析").Columns.Add("抽中")
        GlobalState.ExamDataSet.Tables("分析").Columns.Add("标记", GetType(Boolean))
        For i As Integer = 0 To GlobalState.ExamDataSet.Tables("分析").Rows.Count - 1
            Dim addmi1 As New addmi(GlobalState.ExamDataSet.Tables("分析").Rows(i).Item("id"))
            GlobalState.ExamDataSet.Tables("分析").Rows(i).Item("题干") = addmi1.DecryptData(GlobalState.ExamDataSet.Tables("分析").Rows(i).Item("题干"))
            GlobalState.ExamDataSet.Tables("分析").Rows(i).Item("问题") = addmi1.DecryptData(GlobalState.ExamDataSet.Tables("分析").Rows(i).Item("问题"))
            GlobalState.ExamDataSet.Tables("分析").Rows(i).Item("抽中") = 0
        Next
    End Sub
    ''' <summary>
    ''' Prepares judgment questions: decrypts 题干, sets 抽中 to 1, and reduces the stored 答案 to 0 or 1.
    ''' </summary>
    Sub chushihuapanduan()
        Dim daantm As Integer
        Dim zhengquelv As Integer
        Dim xuanxiang(3, 1) As Integer
        Dim ss(3) As String
        GlobalState.ExamDataSet.Tables("判断").Columns.Add("回答")
        GlobalState.ExamDataSet.Tables("判断").Columns.Add("抽中")
        GlobalState.ExamDataSet.Tables("判断").Columns.Add("标记", GetType(Boolean))
        For i As Integer = 0 To GlobalState.ExamDataSet.Tables("判断").Rows.Count - 1
            Dim addmi1 As New addmi(GlobalState.ExamDataSet.Tables("判断").Rows(i).Item("id"))

            GlobalState.ExamDataSet.Tables("判断").Rows(i).Item("题干") = addmi1.DecryptData(GlobalState.ExamDataSet.Tables("判断").Rows(i).Item("题干"))

            GlobalState.ExamDataSet.Tables("判断").Rows(i).Item("抽中") = 1

            ' A null answer stops processing at this row, so later rows keep their encoded 答案.
            If IsDBNull(GlobalState.ExamDataSet.Tables("判断").Rows(i).Item("答案")) Then
                MsgBox("初始化选择题失败，题库可能有问题")
                Exit Sub
            End If
            ' The stored value is reduced step by step: subtract 8, divide by the number formed by
            ' the first two digits of the id, then subtract 7. For example, 答案 140 with id 12345
            ' gives (140 − 8) / 12 − 7 = 4. Integer assignment rounds any fraction.
            daantm = Val(GlobalState.ExamDataSet.Tables("判断").Rows(i).Item("答案"))
            daantm = daantm - 8
            daantm = daantm / Mid(Val(GlobalState.ExamDataSet.Tables("判断").Rows(i).Item("id")), 1, 2)

            daantm -= 7
            '如果正确则
            Select Case daantm
                ' A result of 4 stores 0, and a result of 2 stores 1.
                Case "4"
                    zhengquelv = 0
                Case "2"
                    zhengquelv = 1
            End Select


            GlobalState.ExamDataSet.Tables("判断").Rows(i).Item("答案") = zhengquelv



        Next
    End Sub
    ''' <summary>
    ''' Prepares choice questions: decrypts the stem and the four options, shuffles the options into
    ''' a random order, and rewrites 答案 as the 0-based position where the correct option ended up.
    ''' </summary>
    Sub chushihuaxuanze()
        Dim daantm As Integer
        Dim zhengquelv As Integer
        Dim xuanxiang(3, 1) As Integer
        Dim ss(3) As String
        ' Seeds Rnd from the system timer, so each preparation gives a different option order.
        Randomize()
        GlobalState.ExamDataSet.Tables("选择").Columns.Add("回答")
        GlobalState.ExamDataSet.Tables("选择").Columns.Add("抽中")
        GlobalState.ExamDataSet.Tables("选择").Columns.Add("标记", GetType(Boolean))

        For i As Integer = 0 To GlobalState.ExamDataSet.Tables("选择").Rows.Count - 1
            Dim addmi1 As New addmi(GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("id"))
            GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("题干") = addmi1.DecryptData(GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("题干"))
            GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项1") = addmi1.DecryptData(GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项1"))
            GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项2") = addmi1.DecryptData(GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项2"))
            GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项3") = addmi1.DecryptData(GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项3"))
            GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项4") = addmi1.DecryptData(GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项4"))
            GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("抽中") = 1


            ' Column 0 of xuanxiang marks which of the four original options (1–4) are still
            ' unplaced.
            For ic As Integer = 0 To 3
                xuanxiang(ic, 0) = (ic + 1)
            Next
            daantm = 0
            ' Draws random indexes until every original option has been placed once.
            ' xuanxiang(k,1) then holds the original option number shown in slot k, for example
            ' 3,1,4,2.
            Do Until daantm = 4
                zhengquelv = Int(Rnd() * 4)
                If xuanxiang(zhengquelv, 0) <> 0 Then
                    xuanxiang(daantm, 1) = (zhengquelv + 1)
                    xuanxiang(zhengquelv, 0) = 0
                    daantm += 1
                End If

            Loop

            ' Copies the originals first so the rewrite below cannot read a slot it has already
            ' overwritten.
            ss(0) = GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项1")
            ss(1) = GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项2")
            ss(2) = GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项3")
            ss(3) = GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项4")

            GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项1") = ss(xuanxiang(0, 1) - 1)
            GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项2") = ss(xuanxiang(1, 1) - 1)
            GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项3") = ss(xuanxiang(2, 1) - 1)
            GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("选项4") = ss(xuanxiang(3, 1) - 1)

            ' A null answer stops processing, leaving later rows undecrypted and unshuffled.
            If IsDBNull(GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("答案")) Then Exit Sub
            ' The answer is reduced with the same arithmetic as in chushihuapanduan. The result 4,
            ' 2, 1 or 3 maps to original option index 0, 1, 2 or 3.
            daantm = Val(GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("答案"))
            daantm = daantm - 8
            daantm = daantm / Mid(Val(GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("id")), 1, 2)

            daantm -= 7

            '如果正确则
            Select Case daantm
                Case "4"
                    zhengquelv = 0
                Case "2"
                    zhengquelv = 1
                Case "1"
                    zhengquelv = 2
                Case "3"
                    zhengquelv = 3
            End Select

            ' Stores the slot that now holds the correct original option. With order 3,1,4,2 and
            ' original index 0 (option 1), the answer becomes 1.
            For ic As Integer = 0 To 3


                If xuanxiang(ic, 1) = (zhengquelv + 1) Then
                    GlobalState.ExamDataSet.Tables("选择").Rows(i).Item("答案") = ic
                End If

            Next
        Next
    End Sub


    ''' <summary>
    ''' Hovering the study button shows its highlighted image and the study-mode description in
    ''' Label1.
    ''' </summary>
    Private Sub PictureBox1_MouseMove_1(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseMove
        PictureBox1.Image = My.Resources.学习模式2
        Label1.Text = "学习：可随时查看每个题目得分情况，但题目得分和总得分不能上传到服务器。"

    End Sub



    ''' <summary>
    ''' Exam mode: reloads and prepares the selected set, flags the mode as 考试 and opens the denglu
    ''' window.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        If ystik = False Then Label1.Text = "获取题目失败，您尚未选择题目。请先从左侧列表选择一份题目" : MsgBox("请先从左侧选取一套题目") : Exit Sub
        载入试题(导入试题来源内置)
        初始化题目()
        GlobalState.ServerAddress = "考试"
        Dim denglu1 As New denglu
        denglu1.Show()
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Hovering the exam button shows its highlighted image and the exam-mode description in
    ''' Label1.
    ''' </summary>
    Private Sub PictureBox2_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox2.MouseMove
        PictureBox2.Image = My.Resources.考试模式2
        Label1.Text = "考试：只有交卷后才能知道最终得分。套题得分和每个题目得分将上传到服务器供您统计和排名使用。"
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    Private Sub Chart1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
End Class

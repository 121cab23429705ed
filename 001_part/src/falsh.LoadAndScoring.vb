' Simulates an application window for an exam operation question. On load it fills the control
' table, restores the saved page from the "回答" column, and sets the icon and title from the
' question's type. It then shows that page and opens a companion Form2. The Delete and Backspace
' keys, Label1 clicks and opened files all pass through heduidaan. heduidaan matches the action
' against the 100-row _answerGrid, raises the score kept in Session.GlobalState.AnswerGrid at
' Position, and either moves to another page or shows the finish panel. Closing stays blocked
' until guanbi is True.
Imports System.Data.OleDb

Partial Public Class falsh
    Inherits System.Windows.Forms.Form

    Private Sub HandleKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown '键盘事件
        ' Only Delete and Backspace get past this check, and both report the same action, "按键4".
        If e.KeyCode <> Keys.Delete And e.KeyCode <> Keys.Back Then Exit Sub

        Select Case e.KeyCode
            Case Keys.Delete
                heduidaan("按键4")
            Case Keys.Back
                heduidaan("按键4")
        End Select
    End Sub

    '屏蔽所有关闭方式
    Private Sub HandleFormClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Every close attempt is cancelled while guanbi is False.
        If guanbi = False Then e.Cancel = True
    End Sub

    '窗口启动
    Private Sub HandleFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reparenting these controls onto PictureBox1 draws them over the picture, and their
        ' positions become relative to it.
        Label1.Parent = PictureBox1
        Label2.Parent = PictureBox1
        Label5.Parent = PictureBox1
        PictureBox3.Visible = False
        Label6.Visible = False
        PictureBox2.Parent = PictureBox1
        Cryptography2.XorTextHelper.Simulator = Me

        _controlAdapter.Fill(Session.GlobalState.ExamDataSet, "控件")

        ' When a saved answer exists, Val turns it into the page number, so "3" gives ImageCount
        ' 3. A null answer leaves ImageCount unchanged.
        If IsDBNull(Session.GlobalState.ExamDataSet.Tables("操作").Rows(QuestionNumber).Item("回答")) = False Then
            ImageCount = Val(Session.GlobalState.ExamDataSet.Tables("操作").Rows(QuestionNumber).Item("回答")) '如果有记录，则给图片的号码赋值
        End If
        Dim jsjw As Form2 '打开结束窗体
        Dim tubiao As Drawing.Icon
        ' A type other than these three keeps the form's default icon and title.
        Select Case Session.GlobalState.ExamDataSet.Tables("操作").Rows(QuestionNumber).Item("类型")
            Case "flash"
                tubiao = New Drawing.Icon(Session.GlobalState.AppDirectory + "\pz\flash.ico")
                Icon = tubiao
                Me.Text = "Macromedia Flash Professional 8"
            Case "photoshop"
                tubiao = New Drawing.Icon(Session.GlobalState.AppDirectory + "\pz\photoshop.ico")
                Icon = tubiao
                Me.Text = "Adobe Photoshop"
            Case "ppt"
                tubiao = New Drawing.Icon(Session.GlobalState.AppDirectory + "\pz\ppt.ico")
                Icon = tubiao
                Me.Text = "Microsoft PowerPoint"
        End Select

        ' This runs after ImageCount is restored, so the saved page is the one that gets shown.
        LoadOperationPage()
        KeyPreview = True '键盘事件

        ' Form2 gets the question type and number before Show.
        jsjw = New Form2
        jsjw.leixing = "操作"
        jsjw.QuestionNumber = QuestionNumber
        jsjw.Show()
    End Sub

    '最大化
    Private Sub HandleMaximizeClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Every size change forces the window back to maximized, so it cannot be resized smaller.
        WindowState = FormWindowState.Maximized

    End Sub

    Public Sub heduidaan(ByVal kongjianming As String)
        Dim a As Integer
        ' Rows 0 to 99 are scanned. The first row whose column 2 matches the action name (ignoring
        ' case) and whose column 0 is the open file or the wildcard "0" wins, and Exit For ignores
        ' any later rows.
        For a = 0 To 99
            If UCase(_answerGrid(2, a)) = UCase(kongjianming) And (UCase(_answerGrid(0, a)) = UCase(_currentFilePath) Or _answerGrid(0, a) = "0") Then
                ' The score is only ever raised: with a stored 2 and a row value of 4 it becomes
                ' 4, and a row value of 1 leaves 2.
                If Session.GlobalState.AnswerGrid(3, Position) < _answerGrid(3, a) Then
                    Session.GlobalState.AnswerGrid(3, Position) = _answerGrid(3, a)
                End If
                ' A column 1 value of "-1" marks the final step. Only "按键3" then shows the finish
                ' panel and sets the score to 5.
                If _answerGrid(1, a) = "-1" Then

                    If kongjianming = "按键3" Then
                        Label6.Parent = PictureBox3
                        Label6.Left = PictureBox3.Width - Label6.Width
                        Label6.Top = 5
                        PictureBox3.Visible = True
                        Label6.Visible = True
                        Session.GlobalState.AnswerGrid(3, Position) = 5
                    End If
                Else
                    ' Otherwise column 1 is a 1-based page number, so "3" sets ImageCount to 2
                    ' before the page is redrawn.
                    ImageCount = _answerGrid(1, a) - 1
                    LoadOperationPage()
                End If
                Exit For
            End If
        Next
    End Sub

    '帮助按钮
    Private Sub HandleLabel1Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        heduidaan("Label1")
    End Sub

    '打开属性
    Private Sub HandleOpenFileClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles 打开OToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' The path is stored first because heduidaan matches rows on column 0 against it.
        _currentFilePath = OpenFileDialog1.FileName
        heduidaan("按键1")
        _isLoaded = True
    End Sub

    ''' <summary>
    ''' Hides all the page-specific inputs so that only the ones a page needs can be shown
    ''' afterwards.
    ''' </summary>
    Public Sub yincangkongjian()
        TextBox1.Visible = False
        TextBox3.Visible = False
        TrackBar1.Visible = False
        Label2.Visible = False
        PictureBox2.Visible = False
        tiao1.Visible = False
        Tex1.Visible = False
        tiao2.Visible = False
        Tex2.Visible = False
        tiao3.Visible = False
        Tex3.Visible = False
        duoxuan1.Visible = False
        duoxuan2.Visible = False
        liangdu1.Visible = False
        liangdu2.Visible = False
        Texld1.Visible = False
        Texld2.Visible = False
        TextBox2.Visible = False
        TextBox4.Visible = False
        CheckBox1.Visible = False
        Label4.Visible = False
        TextBox5.Visible = False
        TextBox6.Visible = False
        TextBox7.Visible = False
        TextBox8.Visible = False
        TextBox9.Visible = False
        ComboBox1.Visible = False
        ComboBox2.Visible = False
        ComboBox3.Visible = False
        ComboBox4.Visible = False
        ComboBox5.Visible = False
        ComboBox6.Visible = False
        ComboBox7.Visible = False
        ComboBox8.Visible = False
        ComboBox9.Visible = False
    End Sub

    ''' <summary>
    ''' Depth-first search through nested containers, comparing names without regard to case. If
    ''' nothing matches, _activeControl keeps its earlier value.
    ''' </summary>
    Private Sub FindControlByName(ByVal b As String, ByVal e As Control)
        '用递归来遍历控件
        Dim a As Control
        For Each a In e.Controls
            If UCase(a.Name) = UCase(b) Then
                _activeControl = a
                Return
            Else
                If a.HasChildren Then FindControlByName(b, a)
            End If
        Next
    End Sub

    '以上为表单空间函数

End Class

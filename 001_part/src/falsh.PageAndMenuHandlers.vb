' Loads each operation question into the simulator form and turns the user's menu, text, slider
' and drag actions into answer values checked per step. LoadOperationPage reads the question's
' image file, shows the matching menus, places the question's controls and fills _answerGrid with
' each step's answer, next-question, name and score. The handlers mostly store the user's input in
' _currentFilePath and then pass a step name such as "按键3" to heduidaan. Paging handlers change
' QuestionNumber and reset ImageCount to 0 before reloading, so LoadOperationPage always reads
' these two values as already set.
Imports System.IO
Partial Public Class falsh
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Built once from the ImageOne resource on the first drag and reused for every later drag.
    ''' </summary>
    Private _pictureDragCursor As Cursor

    ''' <summary>
    ''' Rebuilds the screen for the row QuestionNumber of table 操作 and the image ImageCount of that
    ''' question. The 控件 rows with the same question and order number decide both the visible
    ''' controls and the columns of _answerGrid.
    ''' </summary>
    Public Sub LoadOperationPage()
        Dim ss As Image

        Dim ms As System.IO.MemoryStream
        Dim filepath As String
        ' Each known type shows one of the three menu strips and ties the matching context menu to
        ' Label1; any other type leaves the menus as they were.
        Select Case Session.GlobalState.ExamDataSet.Tables("操作").Rows(QuestionNumber)("类型")
            Case "flash"
                MenuStrip3.Visible = False
                MenuStrip2.Visible = False
                MenuStrip1.Visible = True
                Label1.ContextMenuStrip = ContextMenuStrip1
            Case "photoshop"
                MenuStrip3.Visible = False
                MenuStrip2.Visible = True
                MenuStrip1.Visible = False
                Label1.ContextMenuStrip = ContextMenuStrip2
            Case "ppt"
                MenuStrip3.Visible = True
                MenuStrip2.Visible = False
                MenuStrip1.Visible = False
                Label1.ContextMenuStrip = ContextMenuStrip3
        End Select
        ' Resets the stored answer value and the second answer cell before the new page's values
        ' are loaded.
        _currentFilePath = 0
        _answerGrid(0, 1) = 0
        Dim converter As New System.Text.UTF8Encoding
        ' Only the UTF-8 byte length of this text is used: that many leading bytes of the image
        ' file are skipped. The five characters take 3 bytes each in UTF-8, so 15 bytes are
        ' dropped.
        Dim bytedate As Byte() = converter.GetBytes("操作题图片")
        ' The path is built from the question id and the image number, so id 7 with ImageCount 2
        ' reads AppDirectory\pz\7.wbc2. A missing file makes the FileStream constructor throw.
        filepath = Session.GlobalState.AppDirectory & "\pz\" & Session.GlobalState.ExamDataSet.Tables("操作").Rows(QuestionNumber)("id") & ".wbc" & ImageCount


        Dim filew As New System.IO.FileStream(filepath, IO.FileMode.Open, IO.FileAccess.Read)
        ' A VB array bound is the last index, so Length - 1 gives an array of exactly Length
        ' bytes.
        Dim datasize As Integer = filew.Length - 1
        Dim docdata(datasize) As Byte
        filew.Read(docdata, 0, docdata.Length)
        filew.Close()
        filew = Nothing

        ' Holds the file minus its header: a 1015-byte file with the 15-byte header gives 1000
        ' bytes, indices 0 to 999.
        Dim timecount(docdata.Length - 1 - bytedate.Length) As Byte
        For i = 0 To timecount.Length - 1
            timecount(i) = docdata(i + bytedate.Length)
        Next
        ' The stream stays open, because an image built from a stream needs that stream for as
        ' long as the image is in use.
        ms = New System.IO.MemoryStream(timecount)
        ss = Bitmap.FromStream(ms)
        ' The old image is kept and disposed only after the new one is shown, so the picture box
        ' never holds a disposed image.
        Dim oldImage As Image = Cryptography2.XorTextHelper.Simulator.PictureBox1.Image
        Cryptography2.XorTextHelper.Simulator.PictureBox1.Image = ss
        If oldImage IsNot Nothing Then oldImage.Dispose()


        yincangkongjian()
        ' ii counts the matching rows, so each one gets the next column of _answerGrid in table
        ' order.
        Dim ii As Integer = 0
        For i As Integer = 0 To Session.GlobalState.ExamDataSet.Tables("控件").Rows.Count - 1
            ' Rows match only when both the question number and the order number equal the current
            ' ones, so each image of a question has its own control set and answers.
            If Val(Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("题号")) = QuestionNumber And Val(Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("顺序号")) = ImageCount Then '这个标签的题号和题目类型相同，把这个控件加到窗体上 
                ' Names starting with 按键 are not placed on the form, but their answers are still
                ' recorded below.
                If Mid(Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("控件名"), 1, 2) = "按键" Then
                Else
                    FindControlByName(Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("控件名"), Cryptography2.XorTextHelper.Simulator)
                    ' Positions are stored as fractions of the picture box: Top 0.25 on a
                    ' 400-pixel-high box gives 100 pixels, so the layout follows the box size.
                    _activeControl.Top = Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("Top") * Cryptography2.XorTextHelper.Simulator.PictureBox1.Height
                    _activeControl.Left = Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("left") * Cryptography2.XorTextHelper.Simulator.PictureBox1.Width
                    _activeControl.Width = Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("width") * Cryptography2.XorTextHelper.Simulator.PictureBox1.Width
                    _activeControl.Height = Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("height") * Cryptography2.XorTextHelper.Simulator.PictureBox1.Height
                    _activeControl.ForeColor = Color.FromName(Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("字体颜色"))
                    _activeControl.Visible = True
                    ' A text of "0" keeps the control's current text, "-1" clears it, and any
                    ' other value replaces it.
                    Select Case Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("文本")
                        Case "0"
                        Case "-1"
                            _activeControl.Text = ""
                        Case Else
                            _activeControl.Text = Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("文本")
                    End Select
                End If
                _answerGrid(0, ii) = Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("答案") 'zhifu
                _answerGrid(1, ii) = Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("转向")
                _answerGrid(2, ii) = Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("控件名")  '当前控件的名称
                _answerGrid(3, ii) = Session.GlobalState.ExamDataSet.Tables("控件").Rows(i)("分值")
                ' For 按键1 the answer cell holds a file path; an empty file is created there if
                ' missing so the path exists on disk. Close releases the handle that File.Create
                ' opens.
                If _answerGrid(2, ii) = "按键1" Then
                    If Not Directory.Exists("c:\ks") Then '判断目录是否存在
                        Directory.CreateDirectory("C:\ks") '创建目录
                    End If
                    If Not File.Exists(_answerGrid(0, ii)) Then '判断文件是否存在
                        File.Create(_answerGrid(0, ii)).Close() '创建文件
                    End If
                End If
                ' 按键22 and 按键8 ensure fixed empty files under c:\ks in the same way.
                If _answerGrid(2, ii) = "按键22" Then
                    If Not Directory.Exists("c:\ks") Then '判断目录是否存在
                        Directory.CreateDirectory("C:\ks") '创建目录
                    End If
                    If Not File.Exists("c:\ks\music.mp3") Then '判断文件是否存在
                        File.Create("c:\ks\music.mp3").Close() '创建文件
                    End If
                End If

                If _answerGrid(2, ii) = "按键8" Then
                    If Not Directory.Exists("c:\ks") Then '判断目录是否存在
                        Directory.CreateDirectory("C:\ks") '创建目录
                    End If
                    If Not File.Exists("c:\ks\骏马.gif") Then '判断文件是否存在
                        File.Create("c:\ks\骏马.gif").Close() '创建文件
                    End If
                End If

                ii = ii + 1

            End If
        Next
    End Sub
    Private Sub OnKey2Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 插入关键帧ToolStripMenuItem.Click
        heduidaan("按键2")
    End Sub


    Private Sub OnKey2Tap(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关键帧KToolStripMenuItem.Click
        heduidaan("按键2")
    End Sub

    Private Sub 测试窗口ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 测试窗口ToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Removes every row of table 操作 while keeping the table itself; the IsNothing check skips a
    ''' set with no such table.
    ''' </summary>
    Private Sub ClearOperationTable(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重新加载ToolStripMenuItem.Click
        If Not IsNothing(Session.GlobalState.ExamDataSet.Tables("操作")) Then Call Session.GlobalState.ExamDataSet.Tables("操作").Clear()

    End Sub

    Private Sub OnKey5Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 测试影片MToolStripMenuItem.Click
        heduidaan("按键5")
    End Sub

    Private Sub OnSaveFlashClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' _isLoaded is set only after a file is opened through the 按键1 menu; before that the user
        ' must pick a save path, and cancelling skips the check.
        If _isLoaded = False Then
            SaveFileDialog1.InitialDirectory = "c:\ks"
            SaveFileDialog1.Filter = "flash8 文档(*.fla) |*.fla"
            If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            _currentFilePath = SaveFileDialog1.FileName

        End If
        heduidaan("按键3")
    End Sub

    ''' <summary>
    ''' Always asks for a path, checks it as 按键3 and then reloads the current page so its controls
    ''' and answers are reset.
    ''' </summary>
    Private Sub SaveFlashAndReload(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 另存为AToolStripMenuItem.Click
        SaveFileDialog1.InitialDirectory = "c:\ks"
        SaveFileDialog1.Filter = "flash8 文档(*.fla) |*.fla"
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        _currentFilePath = SaveFileDialog1.FileName
        heduidaan("按键3")
        LoadOperationPage()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub ApplyTextFont(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' Val returns 0 for empty or non-numeric text, so only positive sizes are applied; the
        ' width is recomputed either way.
        If Val(TextBox3.Text) > 0 Then TextBox1.Font = New Font(TextBox1.Font.FontFamily, Val(TextBox3.Text))
        ' Width grows with text length and font size: "abc" at size 12 gives (3 + 3) * 12 = 72
        ' pixels.
        TextBox1.Width = (Len(TextBox1.Text) + 3) * TextBox1.Font.Size
        _currentFilePath = TextBox1.Text & "/" & TextBox3.Text
    End Sub

    Private Sub SyncSizeTextFromTrack(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Setting TextBox3 raises its TextChanged, which applies the size through ApplyTextFont.
        TextBox3.Text = TrackBar1.Value
    End Sub
    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        TextBox1.Width = (Len(TextBox1.Text) + 4) * TextBox1.Font.Size
        _currentFilePath = TextBox1.Text & "/" & TextBox3.Text
    End Sub

    Private Sub UpdateTextBoxContent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox1.Width = (Len(TextBox1.Text) + 4) * TextBox1.Font.Size

        ' Unlike the two handlers above, this value also includes the font name and size chosen in
        ' ComboBox4 and ComboBox5.
        _currentFilePath = TextBox1.Text & "/" & TextBox3.Text & ComboBox4.Text & ComboBox5.Text
    End Sub
 
    Private Sub GoToNextQuestion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 下一题ToolStripMenuItem.Click
        ' Stops at the last row, so QuestionNumber stays in range of table 操作.
        If QuestionNumber + 1 >= Session.GlobalState.ExamDataSet.Tables("操作").Rows.Count Then Exit Sub
        QuestionNumber = QuestionNumber + 1
        ' The new question always starts at its first image.
        ImageCount = 0
        LoadOperationPage()
    End Sub

    Private Sub GoToPreviousQuestion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上一题ToolStripMenuItem.Click
        If QuestionNumber <= 0 Then Exit Sub
        QuestionNumber = QuestionNumber - 1
        ImageCount = 0
        LoadOperationPage()
    End Sub

    Private Sub OnKey6Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 分离KToolStripMenuItem.Click
        heduidaan("按键6")
    End Sub

    Private Sub 文件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 文件ToolStripMenuItem.Click


    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub OnDragStartPicture(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown

        ' Saves the box's starting position so MouseUp can put it back.
        _lastMouseLocation.X = PictureBox2.Left
        _lastMouseLocation.Y = PictureBox2.Top '赋值坐标

        ' _isDirty tells MouseMove that a drag is in progress.
        _isDirty = True '在赋值完坐标之后，将_isDirty定义为真。
        If _pictureDragCursor Is Nothing Then _pictureDragCursor = New Cursor(My.Resources.ImageOne.GetHicon)
        PictureBox2.Cursor = _pictureDragCursor '定义鼠标为手型
    End Sub

    Private Sub OnDragMovePicture(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        If _isDirty = True Then '如果_isDirty为真的话。
            ' Cursor.Position is in screen pixels, so the form's Left and Top are taken away to
            ' centre the box horizontally on the pointer, with its bottom edge at the pointer.
            PictureBox2.Left = Cursor.Position.X - PictureBox2.Width / 2 - Me.Left '移动picturebox
            PictureBox2.Top = Cursor.Position.Y - Me.Top - PictureBox2.Height '移动picturebox
        End If
    End Sub

    Private Sub OnDragEndPicture(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        _isDirty = False '将_isDirty设置为假。
        ' Only the box's top-left corner is tested: with Label2 at Left 100 and Width 50, a drop
        ' at Left 120 counts as inside and is checked as picturebox2.
        If PictureBox2.Top >= Label2.Top And PictureBox2.Top <= Label2.Top + Label2.Height And PictureBox2.Left >= Label2.Left And PictureBox2.Left <= Label2.Left + Label2.Width Then heduidaan("picturebox2")
        ' The box always returns to its start, whether the drop hit Label2 or not.
        PictureBox2.Location = _lastMouseLocation '使pictureboxd的坐标为开始点击时的记录坐标

        PictureBox2.Cursor = Cursors.Default '返回鼠标形态
    End Sub

    Private Sub 测试ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 测试ToolStripMenuItem.Click

    End Sub


    Private Sub OnKey7Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 插入帧ToolStripMenuItem.Click
        heduidaan("按键7")
    End Sub

    Private Sub OnImportLibraryClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导入到库ToolStripMenuItem.Click
        OpenFileDialog1.Title = "导入到库"
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' The chosen file path becomes the answer value checked as 按键8.
        _currentFilePath = OpenFileDialog1.FileName
        heduidaan("按键8")
    End Sub

    Private Sub ShiftMenuDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 临时测试ToolStripMenuItem.Click
        MenuStrip2.Visible = False
        ' Each click moves MenuStrip1 another 10 pixels down; the shift adds up and is not undone
        ' here.
        MenuStrip1.Top = MenuStrip1.Top + 10
    End Sub

    Private Sub OnOpenFileKey1Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开OToolStripMenuItem1.Click
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        _currentFilePath = OpenFileDialog1.FileName
        heduidaan("按键1")
        ' Marks a file as open, so OnSaveFlashClick later checks 按键3 without asking for a path.
        _isLoaded = True
    End Sub
    Private Sub OnKey9Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 水彩ToolStripMenuItem.Click
        heduidaan("按键9")
    End Sub

    Private Sub OnTrackBar1Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tiao1.Scroll
        ' Copies the slider value into the box, whose TextChanged handler stores the combined
        ' value.
        Tex1.Text = tiao1.Value
    End Sub

    Private Sub tiao2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tiao2.Scroll
        Tex2.Text = tiao2.Value
    End Sub

    Private Sub OnTrackBar3Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tiao3.Scroll
        Tex3.Text = tiao3.Value
    End Sub

    Private Sub OnTex1Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tex1.TextChanged
        ' The typed value must lie within the slider's Minimum and Maximum, or setting Value
        ' throws.
        tiao1.Value = Val(Tex1.Text)
        ' The three values are joined with no separator, so 1, 23 and 4 give "1234".
        _currentFilePath = Tex1.Text & Tex2.Text & Tex3.Text
    End Sub

    Private Sub OnTex2Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tex2.TextChanged
        tiao2.Value = Val(Tex2.Text)
        _currentFilePath = Tex1.Text & Tex2.Text & Tex3.Text

    End Sub

    Private Sub OnTex3Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tex3.TextChanged
        tiao3.Value = Val(Tex3.Text)
        _currentFilePath = Tex1.Text & Tex2.Text & Tex3.Text
    End Sub

    Private Sub SavePhotoshopAndReload(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 存储SToolStripMenuItem.Click
        SaveFileDialog1.InitialDirectory = "c:\ks"
        ' The filter offers psd, jpg and bmp; the chosen path becomes the answer value for 按键3.
        SaveFileDialog1.Filter = "photoshop（*.psd;*.pdd）|*.psd|Jpeg（*.jpg;*.jpeg;*.jpe）|*.jpg|BMP（*.bmp;*.rle）|*.bmp"
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        _currentFilePath = SaveFileDialog1.FileName
        heduidaan("按键3")
        LoadOperationPage()
    End Sub

    Private Sub SaveImageAndReload(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 存储为VToolStripMenuItem.Click
        SaveFileDialog1.InitialDirectory = "c:\ks"
        SaveFileDialog1.Filter = "photoshop（*.psd;*.pdd）|*.psd|Jpeg（*.jpg;*.jpeg;*.jpe）|*.jpg|BMP（*.bmp;*.rle）|*.bmp"
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        _currentFilePath = SaveFileDialog1.FileName
        heduidaan("按键3")
        LoadOperationPage()
    End Sub

    Private Sub OnKey10Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        heduidaan("按键10")
    End Sub


    Private Sub CountCheckedOptions(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles duoxuan1.CheckedChanged
        ' Stores how many of the two boxes are checked, 0 to 2. RecountCheckedOptions runs the
        ' same count, so the result does not depend on which box changed.
        _currentFilePath = 0
        If duoxuan1.Checked = True Then
            _currentFilePath = _currentFilePath + 1
        End If
        If duoxuan2.Checked = True Then
            _currentFilePath = _currentFilePath + 1
        End If
    End Sub

    ''' <summary>
    ''' Does the same as GoToPreviousQuestion, for the second menu.
    ''' </summary>
    Private Sub StepBackQuestion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上一题ToolStripMenuItem1.Click
        If QuestionNumber <= 0 Then Exit Sub
        QuestionNumber = QuestionNumber - 1
        ImageCount = 0
        LoadOperationPage()
    End Sub

    Private Sub StepForwardQuestion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 下一题ToolStripMenuItem1.Click
        If QuestionNumber + 1 >= Session.GlobalState.ExamDataSet.Tables("操作").Rows.Count Then Exit Sub
        QuestionNumber = QuestionNumber + 1
        ImageCount = 0
        LoadOperationPage()
    End Sub

    Private Sub RecountCheckedOptions(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles duoxuan2.CheckedChanged
        _currentFilePath = 0
        If duoxuan1.Checked = True Then
            _currentFilePath = _currentFilePath + 1
        End If
        If duoxuan2.Checked = True Then
            _currentFilePath = _currentFilePath + 1
        End If
    End Sub

    Private Sub OnBrightness1Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liangdu1.Scroll
        Texld1.Text = liangdu1.Value
    End Sub

    Private Sub OnBrightness2Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liangdu2.Scroll
        Texld2.Text = liangdu2.Value
    End Sub

    Private Sub OnBrightnessTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Texld1.TextChanged
        ' With two strings, + joins them, so "10" and "20" give "1020".
        _currentFilePath = Texld1.Text + Texld2.Text
    End Sub

    Private Sub ScaleTextUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' While CheckBox1 is checked the two boxes keep a 1.5 ratio: 10 sets TextBox4 to 15, which
        ' sets TextBox2 back to 10. The same text raises no new TextChanged, so the chain stops
        ' there.
        If CheckBox1.Checked = True Then TextBox4.Text = Val(TextBox2.Text) * 1.5
        _currentFilePath = TextBox2.Text & TextBox4.Text
    End Sub
    Private Sub ScaleTextDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' Inverse of ScaleTextUp: 15 becomes 10 in TextBox2.
        If CheckBox1.Checked = True Then TextBox2.Text = Val(TextBox4.Text) / 1.5
        _currentFilePath = TextBox2.Text & TextBox4.Text
    End Sub
    Private Sub ToggleLabel4Visibility(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Label4 is shown only while the ratio lock is off.
        If CheckBox1.Checked = True Then Label4.Visible = False Else Label4.Visible = True
    End Sub

    Private Sub OnKey11Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 亮度对比度CToolStripMenuItem.Click
        heduidaan("按键11")
    End Sub

    Private Sub OnKey12Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图像大小IToolStripMenuItem.Click
        heduidaan("按键12")
    End Sub

    Private Sub OnBrightnessTextUpdated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Texld2.TextChanged
        _currentFilePath = Texld1.Text + Texld2.Text
    End Sub

    Private Sub OnKey13Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 任意角度AToolStripMenuItem.Click
        heduidaan("按键13")
    End Sub

    Private Sub OnKey14Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 画布大小SToolStripMenuItem.Click
        heduidaan("按键14")
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        ' TextBox5 and TextBox6 share this joined value, and both handlers rebuild it whenever
        ' either box changes.
        _currentFilePath = TextBox5.Text + TextBox6.Text
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        _currentFilePath = TextBox5.Text + TextBox6.Text
    End Sub

    Private Sub ApplyFontFromCombo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' An empty or non-numeric size gives 0 from Val, which falls back to size 16.
        Dim as1 As Integer = Val(ComboBox5.Text)
        If as1 = 0 Then as1 = 16
        ' Any font name other than 黑体 uses 宋体.
        If ComboBox4.Text = "黑体" Then TextBox1.Font = New Font("黑体", as1) Else TextBox1.Font = New Font("宋体", as1)
        _currentFilePath = TextBox1.Text & "/" & TextBox3.Text & ComboBox4.Text & ComboBox5.Text
        heduidaan("combobox4")
    End Sub

    Private Sub BuildAnswerString(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        ' Only edits to TextBox7 rebuild this joined value of three text boxes and three combo
        ' boxes; changes to the others are picked up only at the next TextBox7 edit.
        _currentFilePath = TextBox7.Text & TextBox8.Text & TextBox9.Text & ComboBox1.Text & ComboBox2.Text & ComboBox3.Text
    End Sub
End Class

' Event handlers for a form that respond to menu clicks, text edits and combo-box selections.
' Selection handlers rebuild the shared _currentFilePath field by joining the current texts of
' related controls, while menu handlers pass a fixed key string to heduidaan. Some handlers do
' both, and they always set _currentFilePath before calling heduidaan. The question menu items
' move QuestionNumber within the rows of the 操作 table, reset ImageCount and reload through
' LoadOperationPage.
Partial Public Class falsh
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The TextBox8, TextBox9, ComboBox1, ComboBox2 and ComboBox3 handlers build the same
    ''' concatenation from all six controls, so whichever one fires stores the latest combined text;
    ''' parts are joined with no separator, so "a" + "" + "b" gives "ab".
    ''' </summary>
    Private Sub BuildSelectedValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        Me._currentFilePath = TextBox7.Text + TextBox8.Text + TextBox9.Text + ComboBox1.Text + ComboBox2.Text + ComboBox3.Text
    End Sub
    Private Sub RebuildSelectedValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        Me._currentFilePath = TextBox7.Text + TextBox8.Text + TextBox9.Text + ComboBox1.Text + ComboBox2.Text + ComboBox3.Text
    End Sub
    Private Sub ComposeSelectedValue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Me._currentFilePath = TextBox7.Text + TextBox8.Text + TextBox9.Text + ComboBox1.Text + ComboBox2.Text + ComboBox3.Text
    End Sub
    Private Sub CollectAnswerParts(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Me._currentFilePath = TextBox7.Text + TextBox8.Text + TextBox9.Text + ComboBox1.Text + ComboBox2.Text + ComboBox3.Text
    End Sub
    Private Sub JoinAnswerParts(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Me._currentFilePath = TextBox7.Text + TextBox8.Text + TextBox9.Text + ComboBox1.Text + ComboBox2.Text + ComboBox3.Text
    End Sub
    ''' <summary>
    ''' heduidaan receives only a key string, and some keys come from several handlers: 按键18 from
    ''' two menu items and 按键19 from three sources.
    ''' </summary>
    Private Sub OnKey15Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建NToolStripMenuItem1.Click
        heduidaan("按键15")
    End Sub
    Private Sub ApplyFontSettings(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        Dim fontSize As Integer
        ' Val reads the leading number of the text and gives 0 when there is none, so "abc" or an
        ' empty box falls back to size 16; CInt rounds "10.5" to 10 by rounding half to even.
        fontSize = CInt(Val(ComboBox5.Text))
        If fontSize = 0 Then
            fontSize = 16
        End If
        ' Only the exact text 黑体 selects that font; any other value, including empty, uses 宋体.
        If ComboBox4.Text = "黑体" Then
            TextBox1.Font = New System.Drawing.Font("黑体", fontSize)
        Else
            TextBox1.Font = New System.Drawing.Font("宋体", fontSize)
        End If
        TextBox1.Font = New System.Drawing.Font(TextBox1.Font.FontFamily, fontSize)
        ' Unlike the other builders, this one puts "/" between the TextBox1 and TextBox3 texts,
        ' then appends the font name and size text as shown in the combo boxes.
        Me._currentFilePath = (TextBox1.Text + "/" + TextBox3.Text + ComboBox4.Text + ComboBox5.Text)
        heduidaan("combobox5")
    End Sub
    Private Sub MoveToPreviousQuestion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上一题ToolStripMenuItem2.Click
        ' This guard keeps QuestionNumber from going below 0; at 0 the click does nothing and
        ' ImageCount is left unchanged.
        If QuestionNumber <= 0 Then Exit Sub
        ' ImageCount is reset before LoadOperationPage runs, so the new page loads with a zero
        ' image count.
        QuestionNumber = QuestionNumber - 1 : ImageCount = 0 : LoadOperationPage()
    End Sub
    Private Sub MoveToNextQuestion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 下一题ToolStripMenuItem2.Click
        ' The upper bound is the row count of the 操作 table: with 5 rows, QuestionNumber 4 gives 4
        ' + 1 >= 5 and the click is ignored, which keeps the index within 0 to 4.
        If QuestionNumber + 1 >= Session.GlobalState.ExamDataSet.Tables("操作").Rows.Count Then Exit Sub
        QuestionNumber = QuestionNumber + 1 : ImageCount = 0 : LoadOperationPage()
    End Sub
    Private Sub OnOpenFileKey8Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开OToolStripMenuItem2.Click
        ' The dialog result is checked. On cancel, nothing is stored or recorded under 按键8.
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ' The path is stored first, so it is already set when heduidaan receives 按键8.
        Me._currentFilePath = OpenFileDialog1.FileName
        heduidaan("按键8")
    End Sub
    Private Sub OnKey16Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 置于底层KToolStripMenuItem.Click
        heduidaan("按键16")
    End Sub
    Private Sub Label1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.DoubleClick
        heduidaan("按键17")
    End Sub
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        ' The ComboBox6 and ComboBox7 handlers share one formula, so changing either stores the
        ' pair's combined text.
        Me._currentFilePath = (ComboBox6.Text + ComboBox7.Text)
    End Sub
    Private Sub RebuildSectionSelection(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        Me._currentFilePath = (ComboBox6.Text + ComboBox7.Text)
    End Sub
    Private Sub OnKey18Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自定义动画MToolStripMenuItem.Click
        heduidaan("按键18")
    End Sub
    Private Sub OnKey18AltClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自定义动画MToolStripMenuItem1.Click
        heduidaan("按键18")
    End Sub
    Private Sub ComposeOptionSelection(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        ' Changing either ComboBox8 or ComboBox9 stores the combined text and then sends 按键19, the
        ' same key the slide-transition menu item sends without setting a path.
        Me._currentFilePath = (ComboBox8.Text + ComboBox9.Text)
        heduidaan("按键19")
    End Sub
    Private Sub RebuildOptionSelection(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        Me._currentFilePath = (ComboBox8.Text + ComboBox9.Text)
        heduidaan("按键19")
    End Sub
    Private Sub OnKey3Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存SToolStripMenuItem.Click
        heduidaan("按键3")
    End Sub
    Private Sub OnKey19Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 幻灯片切换TToolStripMenuItem.Click
        heduidaan("按键19")
    End Sub
    Private Sub OnKey20Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新幻灯片NToolStripMenuItem.Click
        heduidaan("按键20")
    End Sub
    Private Sub OnKey21Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 背景KToolStripMenuItem.Click
        heduidaan("按键21")
    End Sub
    Private Sub BrowseMp3File(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 文件中的声音NToolStripMenuItem.Click
        ' InitialDirectory and Filter stay set on the shared OpenFileDialog1, so later uses such
        ' as OnOpenFileKey8Click also open there with the mp3 filter; on cancel, no path is stored
        ' and 按键22 is not sent.
        OpenFileDialog1.InitialDirectory = ("c:\ks")
        OpenFileDialog1.Filter = ("声音文件|*.mp3|mp3音频文件（*.mp3）|*.mp3")
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Me._currentFilePath = OpenFileDialog1.FileName
        heduidaan("按键22")
    End Sub
    Private Sub OnKey23Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 编辑声音对象OToolStripMenuItem.Click
        heduidaan("按键23")
    End Sub
    Private Sub OnMenuItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip2.ItemClicked

    End Sub
    Private Sub OnToolbarItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip3.ItemClicked

    End Sub
    Private Sub 新建NToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建NToolStripMenuItem3.Click

    End Sub
    Private Sub 来自文件FToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 来自文件FToolStripMenuItem.Click

    End Sub
    Private Sub HidePromptAndMarkGrid(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        PictureBox3.Visible = False '设置组件图片不可见.
        Label6.Visible = False
        ' This writes 6 into row 3 of AnswerGrid at the column given by Position, whose value at
        ' click time decides which cell changes.
        Session.GlobalState.AnswerGrid(3, Position) = 6
    End Sub
    Private Sub OnXjyjClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建元件NToolStripMenuItem.Click
        heduidaan("按键xjyj")
    End Sub
End Class

' Shows one fill-in-the-blank question from row tihao of the "分析" table and lays input boxes over
' its blanks. Load measures Label3's single-line height and per-character width, then calls
' zairushiti, which calls jiarutimu, and then calls shejizhun; that order matters because each
' step reads what the one before it set. jiarutimu builds Label3's text one character at a time,
' detects wrapping from height changes, and records each blank's offset and width in its textbox's
' Tag. shejizhun later converts those Tags into positions. Button1 switches between two views by
' shifting Label3 and the first two textboxes.
Imports System.IO
Public Class tiankong
    ''' <summary>
    ''' Row index into the "分析" table, used for the question text, the answers, the images and the
    ''' id.
    ''' </summary>
    Public tihao As Integer = 0
    ''' <summary>
    ''' Passed unchanged to Form2 as ScoreColumn.
    ''' </summary>
    Public weizhi As Integer
    Private zishu As Integer
    ''' <summary>
    ''' Height of Label3 holding a single line, measured in Load; growth beyond it reveals wrapping.
    ''' </summary>
    Private gaoh As Integer
    ''' <summary>
    ''' Width of one narrow character in hundredths of a pixel; characters where Asc is negative
    ''' count as two of these.
    ''' </summary>
    Private zimuzu As Integer
    ''' <summary>
    ''' Stays 0 unless the question text contains "龖"; otherwise it holds Label3's height growth up
    ''' to that character, which shejizhun and Button1 use to place the two covering controls.
    ''' </summary>
    Private tuyang As Integer = 0

    Private Sub tiankong_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Session.GlobalState.FillBlankWindow = Me
        ' A companion Form2 is opened for the same question and column before the layout is built.
        Dim a As New Form2
        a.leixing = "分析"
        a.QuestionNumber = tihao
        a.ScoreColumn = weizhi
        a.Show()
        ' Label3's width is fixed at 80% of the form, so appending "a" until the height changes
        ' finds how many narrow characters fit on one line.
        Dim carws As Integer
        Dim weizhy1 As Drawing.Point
        weizhy1.X = 40
        weizhy1.Y = Me.Height * 0.1
        Label2.Location = weizhy1
        Dim daxiao As Size
        daxiao.Width = Me.Width * 0.8
        daxiao.Height = 0
        Label2.MinimumSize = daxiao
        Label2.MaximumSize = daxiao
        Label3.MinimumSize = daxiao
        Label3.MaximumSize = daxiao
        Label3.Text = ""

        carws = 0
        Label3.Text = ""
        gaoh = Label3.Height
        Do While Label3.Height = gaoh
            Label3.Text = Label3.Text & "a"
            carws = carws + 1
        Loop
        ' carws counts the characters including the one that caused the wrap, so carws-1 fit on a
        ' line. For example, an 800 px width (form width 1000) and carws = 81 give 800/80*100 =
        ' 1000 hundredths, which is 10 px per character.
        zimuzu = Me.Width * 0.8 / (carws - 1) * 100

        ' Textboxes start off-screen; only those that jiarutimu gives a Left and a Tag are brought
        ' into view.
        TextBox1.Left = -100
        TextBox2.Left = -100
        TextBox3.Left = -100
        TextBox4.Left = -100
        TextBox5.Left = -100
        TextBox6.Left = -100
        zairushiti()
        shejizhun()
    End Sub
    ''' <summary>
    ''' Stacks Panel1 under Label2, then places Label3 and PictureBox2 so that they fit inside the
    ''' form height, shrinking Panel1 when they don't fit.
    ''' </summary>
    Public Sub shejizhun()       '设置挡板位置
        Panel1.Top = Label2.Top + Label2.Height + 20
        If IsNothing(PictureBox2.Image) Then       '定位第二小题的图表
            PictureBox2.Visible = False
            ' Pins Label3 to the bottom and trims Panel1 only when there is no "龖" offset; the 10
            ' px allows a small overflow.
            If Panel1.Top + Panel1.Height + Label3.Height > Me.Height + 10 And tuyang = 0 Then   '第一小题不含图表
                Label3.Top = Me.Height - Label3.Height - 20        '第二小题不含图表
                Panel1.AutoSize = False
                Panel1.Height = Label3.Top - Panel1.Top
            Else    '两小题都不包含图表
                Label3.Top = Panel1.Height + Panel1.Top + 20
            End If
        Else     '第二小题含有图表
            PictureBox2.Top = Me.Height - PictureBox2.Height - 10
            If Panel1.Top + Panel1.Height + Label3.Height + PictureBox2.Height < Me.Height Then        ' 第一小题不含图表
                Label3.Top = Panel1.Top + Panel1.Height + 20
            Else    '第二小题含有图表
                Label3.Top = PictureBox2.Top - Label3.Height - 20
                Panel1.AutoSize = False
                Panel1.Height = Label3.Top - Panel1.Top - 20
            End If
        End If

        ' The upper control covers everything above Label3, and the lower one covers everything
        ' from Label3.Top + tuyang downward.
        If tuyang <> 0 Then
            上挡板.Top = 0
            上挡板.Height = Label3.Top
            下挡板.Top = Label3.Top + tuyang
            下挡板.Height = Me.Height - 下挡板.Top
            Button1.Visible = True
        End If

        ' Each Tag holds "vertical offset|width" relative to Label3; a Tag without "|" leaves its
        ' box at Left -100.
        Dim chengjidaan() As String
        Dim n As Integer
        For n = 1 To 6
            Select Case n
                Case 1
                    chengjidaan = Split(TextBox1.Tag, "|")
                    If chengjidaan.Length > 1 Then
                        TextBox1.Top = chengjidaan(0) + Label3.Top
                        TextBox1.Width = chengjidaan(1)
                    End If
                Case 2
                    chengjidaan = Split(TextBox2.Tag, "|")
                    If chengjidaan.Length > 1 Then
                        TextBox2.Top = chengjidaan(0) + Label3.Top
                        TextBox2.Width = chengjidaan(1)
                    End If
                Case 3
                    chengjidaan = Split(TextBox3.Tag, "|")
                    If chengjidaan.Length > 1 Then
                        TextBox3.Top = chengjidaan(0) + Label3.Top
                        TextBox3.Width = chengjidaan(1)
                    End If
                Case 4
                    chengjidaan = Split(TextBox4.Tag, "|")
                    If chengjidaan.Length > 1 Then
                        TextBox4.Top = chengjidaan(0) + Label3.Top
                        TextBox4.Width = chengjidaan(1)
                    End If
                Case 5
                    chengjidaan = Split(TextBox5.Tag, "|")
                    If chengjidaan.Length > 1 Then
                        TextBox5.Top = chengjidaan(0) + Label3.Top
                        TextBox5.Width = chengjidaan(1)
                    End If
                Case 6
                    chengjidaan = Split(TextBox6.Tag, "|")
                    If chengjidaan.Length > 1 Then
                        TextBox6.Top = chengjidaan(0) + Label3.Top
                        TextBox6.Width = chengjidaan(1)
                    End If
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds Label3's text from the "问题" column; each run of "_" marks one blank, and the first
    ''' six runs are mapped to TextBox1–6 in order.
    ''' </summary>
    Public Sub jiarutimu()
        Label3.Visible = False
        Dim gaodu As Integer
        ' leijiz is the width used on the current line and leijitc is the width of the current
        ' underscore run, both in zimuzu units.
        Dim leijiz As Integer = 0
        Dim leijitc As Integer = 0
        Dim zuzhong As Integer = 0
        Dim kongge As Boolean = 0
        Dim zifu, lishi As String
        Label3.Text = ""
        zifu = Session.GlobalState.ExamDataSet.Tables("分析").Rows(tihao).Item("问题")
        For n As Integer = 1 To zifu.Length
            lishi = Mid(zifu, n, 1)
            If lishi = "龖" Then
                上挡板.Text = ""
                下挡板.Text = ""
                tuyang = Label3.Height - gaoh
            End If
            If kongge = False And lishi = "_" Then
                zuzhong = zuzhong + 1
                kongge = True
                leijitc = 0
            End If
            ' At the start of a blank, if less than 20 narrow characters of room remain on the
            ' line, a line break is forced so that the blank is not split across lines.
            If kongge = True And leijitc = 0 And leijiz > (Label3.Width * 100 - zimuzu * 20) Then Label3.Text = Label3.Text & vbCrLf : leijiz = 0
            ' The first character after an underscore run closes the blank. Left is the x-position
            ' where the run began, and the width is the run minus two narrow characters. For
            ' example, 10 underscores at zimuzu 1000 give (10000-2000)/100 = 80 px.
            If kongge = True And lishi <> "_" Then    '放空格
                Select Case zuzhong
                    Case 1
                        TextBox1.Left = Label3.Left + (leijiz - leijitc) / 100
                        ' The offset is Label3's growth above one line, minus 8, so it points at
                        ' the line that currently ends the text.
                        TextBox1.Tag = (Label3.Height - gaoh - 8) & "|" & (leijitc - zimuzu * 2) / 100
                    Case 2
                        TextBox2.Left = Label3.Left + (leijiz - leijitc) / 100
                        TextBox2.Tag = (Label3.Height - gaoh - 8) & "|" & (leijitc - zimuzu * 2) / 100
                    Case 3
                        TextBox3.Left = Label3.Left + (leijiz - leijitc) / 100
                        TextBox3.Tag = (Label3.Height - gaoh - 8) & "|" & (leijitc - zimuzu * 2) / 100
                    Case 4
                        TextBox4.Left = Label3.Left + (leijiz - leijitc) / 100
                        TextBox4.Tag = (Label3.Height - gaoh - 8) & "|" & (leijitc - zimuzu * 2) / 100
                    Case 5
                        TextBox5.Left = Label3.Left + (leijiz - leijitc) / 100
                        TextBox5.Tag = (Label3.Height - gaoh - 8) & "|" & (leijitc - zimuzu * 2) / 100
                    Case 6
                        TextBox6.Left = Label3.Left + (leijiz - leijitc) / 100
                        TextBox6.Tag = (Label3.Height - gaoh - 8) & "|" & (leijitc - zimuzu * 2) / 100
                End Select
                kongge = False
            End If
            gaodu = Label3.Height
            Label3.Text = Label3.Text & lishi
            ' The new character wrapped the text, so it is moved onto a fresh line: one break if
            ' the previous character was CR or LF, otherwise two, which leaves an empty line
            ' between wrapped lines.
            If Label3.Height <> gaodu Then
                If Asc(Mid(Label3.Text, Len(Label3.Text) - 1, 1)) = 13 Or Asc(Mid(Label3.Text, Len(Label3.Text) - 1, 1)) = 10 Then
                    Label3.Text = Mid(Label3.Text, 1, Len(Label3.Text) - 1) & vbCrLf & lishi
                Else
                    Label3.Text = Mid(Label3.Text, 1, Len(Label3.Text) - 1) & vbCrLf & vbCrLf & lishi
                End If
                leijiz = 0
            End If
            ' Asc is negative for double-byte characters here, and those advance twice the narrow
            ' width.
            If Asc(lishi) < 0 Then
                leijiz = leijiz + (zimuzu * 2)
            Else
                leijiz = leijiz + zimuzu
            End If
            If kongge = True Then
                If Asc(lishi) < 0 Then
                    leijitc = leijitc + (zimuzu * 2)
                Else
                    leijitc = leijitc + zimuzu
                End If
            End If
        Next
        Label3.Visible = True
    End Sub
    ''' <summary>
    ''' Runs jiarutimu first, then fills in saved answers, the stem and up to two images.
    ''' </summary>
    Public Sub zairushiti()
        jiarutimu()
        Dim utf8 As New System.Text.UTF8Encoding()
        ' Its UTF-8 byte length is the number of leading bytes stripped from each image file; an
        ' id of "123" removes 3 bytes.
        Dim encodedBytes As Byte() = utf8.GetBytes(Session.GlobalState.ExamDataSet.Tables("分析").Rows(tihao).Item("id"))


        Dim chengjidaan() As String
        If IsDBNull(Session.GlobalState.ExamDataSet.Tables("分析").Rows(tihao).Item("回答")) = False Then
            ' The stored answer must split on "|*" into at least six parts, one for each textbox.
            chengjidaan = Split(Session.GlobalState.ExamDataSet.Tables("分析").Rows(tihao).Item("回答"), "|*")
            TextBox1.Text = chengjidaan(0)
            TextBox2.Text = chengjidaan(1)
            TextBox3.Text = chengjidaan(2)
            TextBox4.Text = chengjidaan(3)
            TextBox5.Text = chengjidaan(4)
            TextBox6.Text = chengjidaan(5)
        End If
        Label2.Text = Session.GlobalState.ExamDataSet.Tables("分析").Rows(tihao).Item("题干") '装入题干
        ' Values 0 or 1 mean there is no stem image, and Panel1 is collapsed to 10 px and hidden.
        If Session.GlobalState.ExamDataSet.Tables("分析").Rows(tihao).Item("干图") = 0 Or Session.GlobalState.ExamDataSet.Tables("分析").Rows(tihao).Item("干图") = 1 Then  '删除图片
            PictureBox1.Image = Nothing
            PictureBox1.Height = 1
            Panel1.AutoSize = False
            Panel1.Height = 10
            Panel1.Visible = False
        Else
            Dim mStream As FileStream
            Dim yuanziliu As String
            ' The stem image is read from the file named id followed by "0.wbf" in the pz folder
            ' under AppDirectory; the chart below uses "1.wbf".
            yuanziliu = Session.GlobalState.AppDirectory & "\pz\" & Session.GlobalState.ExamDataSet.Tables("分析").Rows(tihao).Item("id") & "0.wbf"
            mStream = New FileStream(yuanziliu, FileMode.Open, FileAccess.Read)  '读流
            Dim bytImageData(mStream.Length - 1) As Byte
            mStream.Read(bytImageData, 0, mStream.Length)   '读文件到数组
            PictureBox1.Image = Nothing
            mStream.Close() : mStream = Nothing

            ' The array holds the file length minus the id bytes, and the copy skips that prefix
            ' so FromStream sees only the image data.
            Dim bytImageDatza(bytImageData.Length - 1 - encodedBytes.Length) As Byte  '去除id
            Dim i As Integer
            For i = 0 To bytImageDatza.Length - 1
                bytImageDatza(i) = bytImageData(i + encodedBytes.Length)
            Next


            Dim StreamImage As System.Drawing.Image
            StreamImage = System.Drawing.Image.FromStream(New MemoryStream(bytImageDatza))
            PictureBox1.Image = StreamImage
            Panel1.Height = PictureBox1.Height
        End If

        ' PictureBox2's Image is left in place here; shejizhun tests that Image, not Visible.
        If Session.GlobalState.ExamDataSet.Tables("分析").Rows(tihao).Item("图表") = 0 Or Session.GlobalState.ExamDataSet.Tables("分析").Rows(tihao).Item("图表") = 1 Then  '删除图片
            PictureBox2.Visible = False
        Else
            PictureBox2.Visible = True
            Dim mStream As FileStream
            Dim yuanziliu As String
            yuanziliu = Session.GlobalState.AppDirectory & "\pz\" & Session.GlobalState.ExamDataSet.Tables("分析").Rows(tihao).Item("id") & "1.wbf"

            mStream = New FileStream(yuanziliu, FileMode.Open, FileAccess.Read)  '读流
            Dim bytImageData(mStream.Length - 1) As Byte
            mStream.Read(bytImageData, 0, mStream.Length)   '读文件到数组
            PictureBox2.Image = Nothing
            mStream.Close() : mStream = Nothing


            Dim bytImageDatza(bytImageData.Length - 1 - encodedBytes.Length) As Byte  '去除id
            Dim i As Integer
            For i = 0 To bytImageDatza.Length - 1
                bytImageDatza(i) = bytImageData(i + encodedBytes.Length)
            Next

            Dim StreamImage As System.Drawing.Image
            StreamImage = System.Drawing.Image.FromStream(New MemoryStream(bytImageDatza))
            PictureBox2.Image = StreamImage
        End If
    End Sub
    ''' <summary>
    ''' Appends "王" to Label2 until it wraps and reports the count, widths and heights, which is the
    ''' same probe Load runs on Label3.
    ''' </summary>
    Private Sub ceshiLabel2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label2.Text = ""
        Dim gaoh As Integer = 0
        Dim weizhi As Integer = 0
        gaoh = Label2.Height
        Do While Label2.Height = gaoh
            Label2.Text = Label2.Text & "王"
            weizhi = weizhi + 1
        Loop
        MsgBox("字母数量" & weizhi & "长度" & Me.Width * 0.8 & "原高" & gaoh & "现高" & Label2.Height)

    End Sub
    Private Sub ceshiLabel3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label3.Text = ""
        Dim gaoh As Integer = 0
        Dim weizhi As Integer = 0
        gaoh = Label3.Height
        Do While Label3.Height = gaoh
            Label3.Text = Label3.Text & "a"
            weizhi = weizhi + 1
        Loop
        MsgBox("字母数量" & weizhi & "长度" & Me.Width * 0.8 & "原高" & gaoh & "现高" & Label3.Height)
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
    End Sub
    ''' <summary>
    ''' The shift is the covered height plus one line, Panel1's height and two more lines. Going
    ''' forward subtracts it and going back adds it, so the two branches undo each other as long as
    ''' Panel1.Height doesn't change in between.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim plusd As Integer = tuyang + gaoh
        ' The view is chosen by comparing the button's caption text, so the captions set below
        ' must match this literal.
        If Button1.Text = "点击进入第二小题" Then
            Label3.Top = Label3.Top - plusd - Panel1.Height - 2 * gaoh
            TextBox1.Top = TextBox1.Top - (plusd + Panel1.Height + 2 * gaoh)
            TextBox2.Top = TextBox2.Top - (plusd + Panel1.Height + 2 * gaoh)
            Button1.Text = "点击进入第一小题"
            下挡板.Top = Label3.Top + Label3.Height
            上挡板.Top = 上挡板.Top - Panel1.Height
            Panel1.Visible = False
            TextBox1.Visible = False
            TextBox2.Visible = True

        Else
            Label3.Top = Label3.Top + plusd + Panel1.Height + 2 * gaoh
            TextBox1.Top = TextBox1.Top + (plusd + Panel1.Height + 2 * gaoh)
            TextBox2.Top = TextBox2.Top + (plusd + Panel1.Height + 2 * gaoh)
            Button1.Text = "点击进入第二小题"
            下挡板.Top = Label3.Top + Label3.Height
            Panel1.Visible = True
            上挡板.Top = 上挡板.Top + Panel1.Height
            下挡板.Top = Label3.Top + tuyang
            TextBox2.Visible = False
            TextBox1.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Shows Label3.Top in a message box.
    ''' </summary>
    Private Sub xianshiweizhi(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox(Label3.Top)
    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
    End Sub
End Class

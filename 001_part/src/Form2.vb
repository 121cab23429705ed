' Runs a side window for one exam question, picked by a table name and row index in the shared
' exam data set. Setting those fields before the form is shown is required, because Load reads the
' row at once. The window can only be closed through its own buttons. When it closes, it writes
' the answer back to the row: the six fill-in boxes of the other window joined by "|*", or the
' simulator's image count. For "分析" questions, the submit path also scores the six boxes against
' the stored answer key and writes the total into the shared grid.
Imports System.ComponentModel
Imports System.Text
Imports Session
Public Class Form2
    ''' <summary>
    ''' Table name in the exam data set; the code handles "分析" and "操作" differently.
    ''' </summary>
    Public leixing As String
    Public QuestionNumber As Integer
    Public ScoreColumn As Integer
    ''' <summary>
    ''' Set just before the form closes itself; while it is False, the Closing handler cancels every
    ''' close.
    ''' </summary>
    Dim hapka As Boolean = False
    Private Sub Form2_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If hapka = False Then
            e.Cancel = True
        End If
     
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GlobalState.ConfigWindow = Me
        Me.Left = GlobalState.LoginWindow.Width - Me.Width
        ' A DBNull mark is treated as unchecked, and the cell is only compared to True when it
        ' holds a value.
        If Not IsDBNull(GlobalState.ExamDataSet.Tables(leixing).Rows(QuestionNumber).Item("标记")) Then
            If GlobalState.ExamDataSet.Tables(leixing).Rows(QuestionNumber).Item("标记") = True Then
                CheckBox1.Checked = True
            Else
                CheckBox1.Checked = False
            End If
        Else
            CheckBox1.Checked = False
        End If

        TextBox1.Cursor = Cursors.Arrow
        If leixing = "操作" Then
            TextBox1.Text = GlobalState.ExamDataSet.Tables("操作").Rows(QuestionNumber).Item("题干")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If leixing = "分析" Then
            ' Joins all six boxes with "|*", even empty ones, so segment k of the stored answer
            ' always belongs to box k+1.
            GlobalState.ExamDataSet.Tables("分析").Rows(QuestionNumber).Item("回答") = GlobalState.FillBlankWindow.TextBox1.Text & "|*" & GlobalState.FillBlankWindow.TextBox2.Text & "|*" & GlobalState.FillBlankWindow.TextBox3.Text & "|*" & GlobalState.FillBlankWindow.TextBox4.Text & "|*" & GlobalState.FillBlankWindow.TextBox5.Text & "|*" & GlobalState.FillBlankWindow.TextBox6.Text
            ' Scoring runs after the answer is saved and before the windows are closed, so the
            ' other window's text boxes are still read while that window is open.
            panfen()
        Else
            GlobalState.ExamDataSet.Tables("操作").Rows(QuestionNumber).Item("回答") = Cryptography2.XorTextHelper.Simulator.ImageCount
        End If
        hapka = True
        Cryptography2.XorTextHelper.Simulator.guanbi = True
        GlobalState.FillBlankWindow.Close()
        Cryptography2.XorTextHelper.Simulator.Close()
        GlobalState.LoginWindow.Visible = True
        Me.Close()
        ' Runs after this form and the other windows have been closed.
        GlobalState.LoginWindow.加判断(GlobalState.LoginWindow.tihao)

    End Sub
    ''' <summary>
    ''' Leaves the grid untouched when the key cell is DBNull. Otherwise it sums the points from at
    ''' most six key segments and writes the total to row 3 of column ScoreColumn.
    ''' </summary>
    Sub panfen()
        Dim zongfen As Integer = 0
        If IsDBNull(GlobalState.ExamDataSet.Tables("分析").Rows(QuestionNumber).Item("答案")) Then
            Exit Sub
        End If
        Dim b() As Byte = GlobalState.ExamDataSet.Tables("分析").Rows(QuestionNumber).Item("答案")
        Dim st As String
        ' The key bytes are rotated right by one before decoding. For example, bytes [p,q,r,s]
        ' become [s,p,q,r]. The key must hold at least one byte.
        Dim b1(b.Length - 1) As Byte
        Dim i As Integer
        For i = 1 To b.Length - 1
            b1(i) = b(i - 1)
        Next
        b1(0) = b(b.Length - 1)
        st = Encoding.Unicode.GetString(b1)
        ' Key segments past the sixth are ignored; if there are fewer than six, the remaining
        ' boxes score nothing.
        Dim main() = Split(st, "|*")
        For i = 0 To main.Length - 1
            Select Case i
                Case Is = 0
                    zongfen = zongfen + hedui(main(i), GlobalState.FillBlankWindow.TextBox1.Text)
                Case Is = 1
                    zongfen = zongfen + hedui(main(i), GlobalState.FillBlankWindow.TextBox2.Text)
                Case Is = 2
                    zongfen = zongfen + hedui(main(i), GlobalState.FillBlankWindow.TextBox3.Text)
                Case Is = 3
                    zongfen = zongfen + hedui(main(i), GlobalState.FillBlankWindow.TextBox4.Text)
                Case Is = 4
                    zongfen = zongfen + hedui(main(i), GlobalState.FillBlankWindow.TextBox5.Text)
                Case Is = 5
                    zongfen = zongfen + hedui(main(i), GlobalState.FillBlankWindow.TextBox6.Text)
            End Select
        Next
        GlobalState.AnswerGrid(3, ScoreColumn) = zongfen
    End Sub
    ''' <summary>
    ''' A segment has the form "alt1-*alt2:*points". A box earns the points when any alternative
    ''' occurs anywhere in its text, ignoring case. For example, "abc-*xyz:*5" against "XYZ1" splits
    ''' into ["", "1"] and returns 5. A segment needs ":*" so that fenshu(1) exists.
    ''' </summary>
    Function hedui(ByVal timu As String, ByVal tiankong As String) As Integer
        Dim fenshu() = Split(timu, ":*")
        Dim daan() As String = Split(fenshu(0), "-*")
        For i = 0 To daan.Length - 1
            Dim hepan() As String = Split(UCase(tiankong), UCase(daan(i)))
            If hepan.Length > 1 Then 'A  a
                Return Val(fenshu(1))
            End If
        Next
        Return 0
    End Function
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub
    ''' <summary>
    ''' Saves the mark flag and the answer, then closes like Button1, but it does not score, set
    ''' guanbi or call 加判断.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked = True Then
            GlobalState.ExamDataSet.Tables(leixing).Rows(QuestionNumber).Item("标记") = True
        Else
            GlobalState.ExamDataSet.Tables(leixing).Rows(QuestionNumber).Item("标记") = False
        End If
        If leixing = "分析" Then
            GlobalState.ExamDataSet.Tables("分析").Rows(QuestionNumber).Item("回答") = GlobalState.FillBlankWindow.TextBox1.Text & "|*" & GlobalState.FillBlankWindow.TextBox2.Text & "|*" & GlobalState.FillBlankWindow.TextBox3.Text & "|*" & GlobalState.FillBlankWindow.TextBox4.Text & "|*" & GlobalState.FillBlankWindow.TextBox5.Text & "|*" & GlobalState.FillBlankWindow.TextBox6.Text
        Else
            GlobalState.ExamDataSet.Tables("操作").Rows(QuestionNumber).Item("回答") = Cryptography2.XorTextHelper.Simulator.ImageCount
        End If
        hapka = True
        GlobalState.FillBlankWindow.Close()
        Cryptography2.XorTextHelper.Simulator.Close()
        GlobalState.LoginWindow.Visible = True
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub

    ''' <summary>
    ''' Resets the answer without closing: it empties the six boxes, or zeroes the image count and
    ''' reloads the operation page.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If leixing = "分析" Then
            GlobalState.FillBlankWindow.TextBox1.Clear()
            GlobalState.FillBlankWindow.TextBox2.Clear()
            GlobalState.FillBlankWindow.TextBox3.Clear()
            GlobalState.FillBlankWindow.TextBox4.Clear()
            GlobalState.FillBlankWindow.TextBox5.Clear()
            GlobalState.FillBlankWindow.TextBox6.Clear()
        Else
            Cryptography2.XorTextHelper.Simulator.ImageCount = 0
            Cryptography2.XorTextHelper.Simulator.LoadOperationPage()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class

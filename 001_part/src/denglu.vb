Imports Session
Public Class denglu
    Private Sub denglu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the candidate's name and class from GlobalState.
        Label1.Text = "考生：" & GlobalState.UserName & "    " & GlobalState.ClassName
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The labels are set after Show, so Form1_Load has already run, and then this form closes.
        Dim 考试 As New Form1
        考试.Show()
        考试.Label12.Text = GlobalState.ClassName
        考试.Label19.Text = "三叶草"
        Me.Close()
    End Sub
End Class

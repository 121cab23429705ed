Public Class Form7
    Private Sub Form7_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub

    Private Sub Form7_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every pixel painted in the back colour becomes see-through, so only controls and other
        ' colours show on screen.
        Me.TransparencyKey = Me.BackColor '设置透明色
    End Sub

    Private Sub Form7_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus


    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

End Class

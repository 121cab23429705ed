''' <summary>
''' Shows a forced-logout notice chosen by 类别, then counts down on Timer1 and closes itself. For 类别
''' 1 or 2 it also closes the home and result windows held in Session.GlobalState. Callers set 类别
''' and 留言 before the form loads.
''' </summary>
Public Class 屏幕

    Dim 强制失败秒 As Integer = 5
    Public 类别 = 0
    Public 留言 As String = ""
    Private Sub 屏幕_MouseMove(sender As Object, e As EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Displays before decrementing, so from 5 the label reads 5, 4, 3, 2, 1, 0 and the windows
        ' close on the sixth tick.
        Label2.Text = "......" + CStr(强制失败秒) + "......"
        If 强制失败秒 = 0 Then
            ' This window closes first: Mono does not close another window while a modal one is shown.
            Me.Close()
            Select Case 类别
                Case 1
                    Session.GlobalState.HomeWindow.Close()
                    Session.GlobalState.ResultWindow.Close()
                Case 2
                    Session.GlobalState.HomeWindow.Close()
                    Session.GlobalState.ResultWindow.Close()
                Case 3
                    Me.Close()
            End Select
        End If
        强制失败秒 = 强制失败秒 - 1

    End Sub

    Private Sub 屏幕_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Session.GlobalState.ScreenWindow = Me
        ' Centers the label horizontally; for example, a width of 400 and a label width of 150
        ' give Left 125.
        Label1.Left = (Me.Width - Label1.Width) / 2
        Label2.Left = (Me.Width - Label2.Width) / 2

        Select Case 类别
            Case 1
                Label1.Text = "对不起，您被迫下线。" + vbCrLf + "这可能是由于网络连接断开或者您的账号在其他地方登陆所致"
            Case 2
                Label1.Text = "该账号在其他电脑登陆，您将退出。"
            Case 3
                Label1.Text = 留言
        End Select
       
    End Sub
End Class

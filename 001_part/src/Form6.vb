Imports System.Net
Public Class Form6
    ''' <summary>
    ''' timu, xingming and Unit fill the first form page, and zhengque fills the third input on the
    ''' submit page; callers set them before the page loads.
    ''' </summary>
    Public timu As String
    Public xingming As String
    Public Unit As String
    Public QuestionSet As String
    Public zhengque As String
    Public WrongAnswer As String
    Public youxiang As String

    ''' <summary>
    ''' Runs after every page load and picks a branch by the first element's leading text; the fixed
    ''' All indices depend on the served page layout.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If Mid(WebBrowser1.Document.All(0).InnerText, 1, 4) = "纠错题目" Then
            ' Setting value fills the inputs without submitting.
            WebBrowser1.Document.All(7).SetAttribute("value", timu)
            WebBrowser1.Document.All(9).SetAttribute("value", xingming)
            WebBrowser1.Document.All(11).SetAttribute("value", Unit)
        End If
        If Mid(WebBrowser1.Document.All(0).InnerText, 1, 7) = "http://" Then
            Dim Response As WebResponse
            Dim Request As WebRequest = WebRequest.Create("http://www.evrafen.example/guanggao.jpg")
            Response = Request.GetResponse()
            Dim Image As Bitmap
            Using Response
                ' Copying into a new Bitmap keeps the image usable after Using disposes the stream
                ' and source.
                Using Source As New Bitmap(Response.GetResponseStream)
                    Image = New Bitmap(Source)
                End Using
            End Using
            Session.GlobalState.LoginWindow.PictureBox2.Image = Image
            Dim tmp As String
            tmp = WebBrowser1.Document.All(0).InnerText
            Dim strdata() As String = Split(tmp, "结束")
        End If
        If Mid(WebBrowser1.Document.All(0).InnerText, 1, 4) = "您的邮箱" Then
            ' Fills the inputs from shared session state, blanks element 13, then clicks element
            ' 20 to submit, which loads the result page.
            WebBrowser1.Document.All(7).SetAttribute("value", Session.GlobalState.ExamCode)
            WebBrowser1.Document.All(9).SetAttribute("value", Session.GlobalState.LastError)
            WebBrowser1.Document.All(11).SetAttribute("value", zhengque)
            WebBrowser1.Document.All(13).SetAttribute("value", "")
            WebBrowser1.Document.All(20).InvokeMember("click")
        End If

        If Mid(WebBrowser1.Document.All(0).InnerText, 1, 4) = "您本次的" Then
            ' Reaching the result page closes this form.
            Me.Close()
        End If

    End Sub

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Closes the form stored in AboutWindow and puts this one in its place.
        Session.GlobalState.AboutWindow.Close()
        Session.GlobalState.AboutWindow = Me
    End Sub
End Class

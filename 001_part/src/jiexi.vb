Imports System.Net
Imports Session

Public Class jiexi
    ''' <summary>
    ''' BankNumber and timu together name the per-question files, e.g. 3 and 12 give mht\3-12.mht
    ''' for the page and mht\3-12.htm for its stored version text.
    ''' </summary>
    Public BankNumber As Integer
    Public timu As Integer

    ''' <summary>
    ''' Wired to Disposed rather than FormClosed, so the shared flag clears once the form is torn
    ''' down.
    ''' </summary>
    Private Sub jiexi_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        GlobalState.ParseFormOpen = False
    End Sub

    Private Sub jiexi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closes whatever form is registered, initially the instance GlobalState creates, before
        ' registering this one.
        GlobalState.ActiveParseForm.Close()
        GlobalState.ActiveParseForm = Me
        GlobalState.ParseFormOpen = True
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub ShowBodyText()
        Dim container, content As String
        container = WebBrowser1.DocumentText
        content = WebBrowser1.Document.Body.InnerText
        MsgBox(content)

    End Sub
    ''' <summary>
    ''' Copies the source file to the target, then overwrites that target with an MHTML rendering of
    ''' the source built by CDO with cdoSuppressAll.
    ''' </summary>
    Public Sub 转存(ByVal 网址 As String, ByVal 地址 As String)
        '存mht文件，
        FileCopy(网址, 地址) '第一步只拷贝文件本身
        '第二步拷贝图片页面，写入html文件内容
        Dim oConf As CDO.Configuration
        Dim oMsg As CDO.Message

        oMsg = New CDO.Message
        oConf = New CDO.Configuration
        oMsg.Configuration = oConf
        oMsg.CreateMHTMLBody((网址), CDO.CdoMHTMLFlags.cdoSuppressAll)
        oMsg.GetStream.SaveToFile((地址), ADODB.SaveOptionsEnum.adSaveCreateOverWrite)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' An empty file is created first if missing; DownloadFile then writes the downloaded
            ' page over it.
            If IO.File.Exists(GlobalState.AppDirectory + "\mht\" & BankNumber & "-" & timu & ".mht") = False Then
                IO.File.Create(GlobalState.AppDirectory + "\mht\" & BankNumber & "-" & timu & ".mht").Close()
            End If
            Using Client2 As WebClient = New WebClient
                Client2.DownloadFile("https://updates.example/mht/" & BankNumber & "-" & timu & ".mht", GlobalState.AppDirectory & "\mht\" & BankNumber & "-" & timu & ".mht")
            End Using

            If IO.File.Exists(GlobalState.AppDirectory + "\mht\" & BankNumber & "-" & timu & ".htm") = False Then
                IO.File.Create(GlobalState.AppDirectory + "\mht\" & BankNumber & "-" & timu & ".htm").Close()
            End If
            ' Stores the version text last read by WebBrowser2 as the local version, so the next
            ' check finds both equal and reports the analysis as current.
            My.Computer.FileSystem.WriteAllText(GlobalState.AppDirectory & "\mht\" & BankNumber & "-" & timu & ".htm", remoteVersion, False)

            WebBrowser1.Navigate(GlobalState.AppDirectory & "\mht\" & BankNumber & "-" & timu & ".mht")

        Catch ex As Exception
            ' A failure in the download or the writes only changes the caption; the button is
            ' disabled below either way.
            Button1.Text = "出现意外错误"
        End Try
        Button1.Enabled = False
    End Sub

    Dim remoteVersion As String
    ''' <summary>
    ''' Update stays disabled unless remote and local versions are each 1 to 4 characters long and
    ''' differ.
    ''' </summary>
    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2.DocumentCompleted
        Button1.Enabled = False
        Button1.Text = "未找到更新版本"
        remoteVersion = WebBrowser2.DocumentText
        ' Integer 0 converts to "0", so a missing .htm compares as "0": a remote "2" enables the
        ' update, a remote "0" reports it current.
        Dim localVersion As String = 0
        If IO.File.Exists(GlobalState.AppDirectory & "\mht\" & BankNumber & "-" & timu & ".htm") Then
            localVersion = My.Computer.FileSystem.ReadAllText(GlobalState.AppDirectory & "\mht\" & BankNumber & "-" & timu & ".htm")
        End If
        If remoteVersion.Length > 0 And remoteVersion.Length < 5 And localVersion.Length > 0 And localVersion.Length < 5 Then
            If remoteVersion = localVersion Then
                Button1.Text = "解析已是最新"
            Else
                Button1.Text = "点击更新解析"
                Button1.Enabled = True
            End If
        End If
    End Sub
End Class

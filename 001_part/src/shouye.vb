Imports System
Imports System.Net
Imports System.Text
Imports System.IO
Imports System.Security.Cryptography
Imports System.Math
Imports System.Net.Sockets
Imports System.Threading
Imports System.Management
Imports System.Net.NetworkInformation
Imports Microsoft.VisualBasic.Devices


''' <summary>
''' Runs the client's login window: it builds a machine code from hardware identifiers, fetches a
''' server notice, draws a numeric captcha, and checks credentials through
''' ServiceReference3.Service1Client, unpacking the $R%-separated reply into Session.GlobalState
''' before showing ResultWindow. Beside that, 机房链接 runs on its own thread to reach an optional lab
''' server over TCP, and WaitData reads that socket in a loop, acting on the first character of each
''' message. Timer1, which 机房链接 enables after connecting, rotates a one-byte token in sk.dll and
''' sends heartbeats, shutting down or blocking with a dialog when the token changes or replies
''' stop. The fields 发送的錐錐码, 接收到的錐錐码 and 发送的无回应计数 are the state these threads share.
''' </summary>
Public Class shouye
    ''#region 系统内容
    Dim 校区 As String
    ''' <summary>
    ''' Filled from reply field 8 at login, then resent as the last field of every "1" message to
    ''' the lab server.
    ''' </summary>
    Dim 账号密码 As String
    Dim 校区名称 As String
    Public youxiang As String = "未授权"
    ''' <summary>
    ''' Set to True by xitongshezhi; TextBox1_Click reads it to refuse switching accounts after
    ''' login.
    ''' </summary>
    Dim 是否允许登陆 As Boolean = False
    Dim 公告 As String
    Dim 更新时间 As String
    Dim 照片地址 As String
    Dim 授权码 As String
    ''' <summary>
    ''' One shared generator for the session code, the captcha digits and noise lines, the sk.dll
    ''' token byte and the fallback machine IDs.
    ''' </summary>
    Dim 系统配置生成过 As New Random
    ''' <summary>
    ''' A Thread can be started only once, so the path that starts it (a "4" message in WaitData)
    ''' must run at most once per form instance.
    ''' </summary>
    Dim 系统配置程序 As New Thread(AddressOf xitongshezhi)
    ''' <summary>
    ''' Started from shouye_Load only when the photo address from the server begins with "http".
    ''' </summary>
    Dim 程序 As New Thread(AddressOf zaitu)
    ''' <summary>
    ''' The number last drawn by 绘制验证码; Label2_Click compares Val(TextBox3.Text) against it.
    ''' </summary>
    Dim 验证码 As Integer
    Dim 账号表 As New System.Data.OleDb.OleDbDataAdapter("select * from 选择", Session.GlobalState.BankConnection)
    ''' <summary>
    ''' Filled from the 学校 table in Label2_Click; columns 1, 2 and 3 feed ComboBox1, ComboBox2 and
    ''' ComboBox3 in turn.
    ''' </summary>
    Dim 账号总表 As New System.Data.DataTable
    ''' <summary>
    ''' Typed as Object, so members such as connected, Connect and Send bind late; the one socket is
    ''' shared by the connect loop, WaitData and Timer1_Tick.
    ''' </summary>
    Public slianjie As Object = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
    Dim 接收线程 As Thread
    Dim gjTextBox2 As Integer = 0
    ''' <summary>
    ''' Set from "1" or "4" messages; while it stays 0, Timer1_Tick sends no heartbeat.
    ''' </summary>
    Dim 接收到的錐錐码 As Integer = 0
    Dim jhxinxi As New Thread(AddressOf 机房链接)
    ''' <summary>
    ''' Ends the retry loop in 机房链接, and at closing decides whether logout goes to the lab server
    ''' ("4") or to the web service.
    ''' </summary>
    Public 机房服务开启 As Boolean = False
    ''' <summary>
    ''' Step counter driven by clicks: Label5 toggles it between 0 and 1, and Label3 moves 1 to 2
    ''' and resets any other value to 0.
    ''' </summary>
    Dim 网卡MAC地址 As Integer = 0
    ''' <summary>
    ''' Format is "host,port,flag"; the same text is written to fuwuqi.wb when that file is missing.
    ''' </summary>
    Dim 路径 As String = "127.0.0.1,545,0"
    Dim 临时 As String
    ''' <summary>
    ''' Heartbeats sent since the last "2" reply; reaching 3 makes Timer1_Tick show the 屏幕 dialog.
    ''' </summary>
    Dim 发送的无回应计数 As Integer = 0
    ''' <summary>
    ''' Fields initialize in declaration order, so 系统配置生成过 must stay above this line; the five-digit
    ''' value is drawn once per form and sent with login, logout and the configuration hash.
    ''' </summary>
    Dim 发送的錐錐码 As Integer = 系统配置生成过.Next(11111, 99999)
    ''' <summary>
    ''' Ten hex characters derived in shouye_Load and sent with every login so the server can tell
    ''' this machine apart.
    ''' </summary>
    Dim JiQiMa As String = ""
    Dim 私钥生存的时候 As Integer = 0
    ''' <summary>
    ''' One-byte buffer whose only element holds the current token (0 to 221) that is written to
    ''' sk.dll and checked on each tick.
    ''' </summary>
    Dim 私钥 As Byte() = New Byte(0) {}
    ''#end region
    Public Function GetMacAddresses() As String
        Dim card_info As String = ""
        Dim nics() As Net.NetworkInformation.NetworkInterface
        nics = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces
        If nics.Length > 0 Then
            For Each card As Net.NetworkInformation.NetworkInterface In nics
                card_info += card.GetPhysicalAddress.ToString + card.Id
            Next
        End If
        Return card_info
    End Function
    ''' <summary>
    ''' Builds a "|"-terminated list of each non-empty MAC address and each adapter's IP addresses
    ''' from WMI; any exception yields "unknow".
    ''' </summary>
    Public Function EnumNetworkAdapters() As String
        Try
            Dim num As String = ""
            Dim processor As New Management.ManagementObjectSearcher("SELECT * FROM Win32_NetworkAdapterConfiguration")
            Dim collection As Management.ManagementObjectCollection = processor.Get()
            Dim mo As New Management.ManagementObject
            For Each mo In collection
                If Not (IsDBNull(mo("macaddress"))) AndAlso mo("macaddress") <> "" Then
                    num = num & mo("macaddress") & "|"
                End If
                If Not IsDBNull(mo("IPAddress")) Then
                    ' IPAddress holds an array, so all of an adapter's addresses are joined into
                    ' one string with dots between them.
                    Dim ip As String = Join(mo("IPAddress"), ".")
                    If ip <> "" Then
                        num = num & ip & "|"
                    End If
                End If
            Next
            Return num
        Catch ex As Exception
            Return "unknow"
        End Try

    End Function
    ''' <summary>
    ''' Returns the serial number of the first physical medium WMI lists, with spaces removed; a
    ''' missing serial makes ToString throw, which is caught and turned into "unknow".
    ''' </summary>
    Public Function GetDiskID() As String
        Try
            Dim WmiSearch As New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")
            Dim DisKID As String = ""
            For Each WMIDrive As ManagementObject In WmiSearch.Get
                DisKID = WMIDrive.Properties("SerialNumber").Value.ToString()
                DisKID = DisKID.Replace(" ", "")
                Exit For
            Next
            Return DisKID
        Catch
            Return "unknow"
        End Try
    End Function
    ''' <summary>
    ''' Returns the ProcessorId of the first processor, or "unknow" if WMI fails or the value is
    ''' missing.
    ''' </summary>
    Public Function GetCpuID() As String
        Try
            Dim BiosID As String = ""
            Dim mc As New ManagementClass("Win32_Processor")
            Dim moc As ManagementObjectCollection = mc.GetInstances()
            For Each mo As ManagementObject In moc
                BiosID = mo.Properties("ProcessorId").Value.ToString()
                Exit For
            Next
            moc = Nothing
            mc = Nothing
            Return BiosID
        Catch
            Return "unknow"
        End Try
    End Function
    ''' <summary>
    ''' Reads fuwuqi.wb (creating it with the default when absent) and, if the flag field is 1,
    ''' keeps trying to reach the lab server until WaitData sets 机房服务开启; each pass starts a WaitData
    ''' thread and sends either the full credentials message or a bare "9" greeting.
    ''' </summary>
    Public Sub 机房链接()
        Dim 数组 As String()
        If System.IO.File.Exists("fuwuqi.wb") Then
            路径 = Microsoft.VisualBasic.FileIO.FileSystem.ReadAllText("fuwuqi.wb", System.Text.Encoding.Default)
        Else
            Microsoft.VisualBasic.FileIO.FileSystem.WriteAllText("fuwuqi.wb", "127.0.0.1,545,0", False)
            路径 = "127.0.0.1,545,0"
        End If
        数组 = Split(路径, ",")
        ' Field 2 is the on/off switch compared numerically; fields 0 and 1 give the IPv4 address
        ' and port of the endpoint.
        If 数组(2) = 1 Then
            Dim 终结点 As New System.Net.IPEndPoint(IPAddress.Parse(数组(0)), 数组(1))
            Do Until 机房服务开启
                Try

                    ' Reached when the socket is already connected, as after 机房链接2 or after a pass
                    ' that connected but then threw, so it starts a new receiver and sends again
                    ' instead of reconnecting.
                    If slianjie.connected = True Then
                        接收线程 = New Thread(AddressOf WaitData)
                        接收线程.Start()
                        ' Credentials are sent only for a logged-in, authorized session; otherwise
                        ' "9" just announces the client.
                        If Session.GlobalState.LoginStatus = "已登陆" And Session.GlobalState.StudentName = "已授权" Then
                            If slianjie.connected Then
                                ' Message "1" carries seven fields, each followed by "$R%": exam
                                ' code, typed password, user password, class code, token, user
                                ' name and 账号密码, all as UTF-16 bytes.
                                slianjie.Send(Encoding.Unicode.GetBytes("1" & Session.GlobalState.ExamCode & "$R%" & TextBox2.Text & "$R%" & Session.GlobalState.UserPassword & "$R%" & 临时 & "$R%" & Session.GlobalState.UserToken & "$R%" & Session.GlobalState.UserName & "$R%" & 账号密码 & "$R%"))
                            End If
                        Else
                            slianjie.Send(Encoding.Unicode.GetBytes("9"))
                            Me.Invoke(New MethodInvoker(Sub() Label3.Text = "已连接上机房服务器"))
                        End If
                    Else
                        ' Blocks until connected or throws; a failure lands in the catch, shows
                        ' the failure text and the loop tries again.
                        slianjie.Connect(终结点)
                        接收线程 = New Thread(AddressOf WaitData)
                        接收线程.Start()
                        ' This runs on a worker thread, so the timer is enabled through Invoke on
                        ' the form's UI thread.
                        Me.Invoke(New MethodInvoker(Sub() Timer1.Enabled = True))
                        If Session.GlobalState.LoginStatus = "已登陆" And Session.GlobalState.StudentName = "已授权" Then
                            If slianjie.connected Then
                                slianjie.Send(Encoding.Unicode.GetBytes("1" & Session.GlobalState.ExamCode & "$R%" & TextBox2.Text & "$R%" & Session.GlobalState.UserPassword & "$R%" & 临时 & "$R%" & Session.GlobalState.UserToken & "$R%" & Session.GlobalState.UserName & "$R%" & 账号密码 & "$R%"))
                                Exit Sub
                            End If
                        Else
                            slianjie.Send(Encoding.Unicode.GetBytes("9"))
                            Me.Invoke(New MethodInvoker(Sub() Label3.Text = "已连接上机房服务器"))
                        End If
                        Exit Do
                    End If

                Catch ex As Exception
                    Me.Invoke(New MethodInvoker(Sub() Label3.Text = "连接机房服务器失败"))
                End Try
            Loop
        Else
            Me.Invoke(New MethodInvoker(Sub() Label3.Text = "程序不允许连接机房服务器"))
        End If
    End Sub
    ''' <summary>
    ''' One-shot variant of 机房链接: a single connect attempt with no retry loop, sending only the "9"
    ''' greeting and writing the outcome to Label3 directly; any failure, including a malformed
    ''' fuwuqi.wb, only changes the label.
    ''' </summary>
    Public Sub 机房链接2()
        Try
            Dim 数组 As String()
            If System.IO.File.Exists("fuwuqi.wb") Then
                路径 = Microsoft.VisualBasic.FileIO.FileSystem.ReadAllText("fuwuqi.wb", System.Text.Encoding.Default)
            Else
                Microsoft.VisualBasic.FileIO.FileSystem.WriteAllText("fuwuqi.wb", "127.0.0.1,545,0", False)
                路径 = "127.0.0.1,545,0"
            End If
            数组 = Split(路径, ",")
            If 数组(2) = 1 Then
                Dim 终结点 As New System.Net.IPEndPoint(IPAddress.Parse(数组(0)), 数组(1))
                slianjie.Connect(终结点)
                接收线程 = New Thread(AddressOf WaitData)
                接收线程.Start()
                slianjie.Send(Encoding.Unicode.GetBytes("9"))
                Label3.Text = "已连接上机房服务器"
            Else
                Label3.Text = "程序不允许连接机房服务器"
            End If
        Catch ex As Exception
            Label3.Text = "连接机房服务器失败"
        End Try

    End Sub
    ''' <summary>
    ''' Receiver loop for the lab socket: each Receive fills a 1025-byte buffer, which is decoded as
    ''' UTF-16 and handled by its first character until an exception ends the loop and shows the
    ''' disconnect dialog.
    ''' </summary>
    Public Sub WaitData()
        Try
            Do
                Dim c1 As Byte() = New Byte(1024) {}
                ' A connection the lab server ended reads 0 bytes here, where Windows reports the reset.
                If slianjie.Receive(c1) = 0 Then Throw New SocketException(10054)
                Dim 收到的信息 As String = Encoding.Unicode.GetString(c1)
                ' The first character selects the action; the remaining text is the payload.
                Dim str As String = Mid(收到的信息, 1, 1)
                ' "1": the payload is read with Val as the code echoed in later heartbeats, and
                ' marks the lab session open.
                If str = "1" Then
                    接收到的錐錐码 = Val(Mid(收到的信息, 2, Len(收到的信息) - 1))
                    机房服务开启 = True
                ElseIf str = "2" Then
                    发送的无回应计数 = 0
                ElseIf str = "3" Then
                    ' "3": stops Timer1 so no more heartbeats go out, then shows 屏幕 with 类别 2
                    ' modally on the UI thread.
                    Dim frm2 As New 屏幕
                    frm2.类别 = 2
                    Me.Invoke(New MethodInvoker(Sub()
                    Timer1.Enabled = False
                    frm2.ShowDialog()
                    End Sub))
                ElseIf str = "4" Then
                    ' "4": the lab server completed the login; payload fields are split on "$R%"
                    ' and field 2 becomes the heartbeat code.
                    Dim 发来的信息 As String() = Split(Mid(收到的信息, 2, Len(收到的信息) - 1), "$R%")
                    接收到的錐錐码 = Trim(发来的信息(2))
                    ' Same code-to-course table as Label2_Click; "3" or any other value leaves
                    ' ClassName unchanged.
                    Select Case Session.GlobalState.ClassName
                        Case "0"
                            Session.GlobalState.ClassName = "多媒体技术应用"
                        Case "1"
                            Session.GlobalState.ClassName = "网络技术及应用"
                        Case "2"
                            Session.GlobalState.ClassName = "算法与程序设计"
                        Case "3"

                    End Select
                    ' The lab server sends "True" for an authorized account; it is stored in the
                    ' same wording Label2_Click uses.
                    If Session.GlobalState.StudentName = "True" Then
                        Session.GlobalState.StudentName = "已授权"
                    Else
                        Session.GlobalState.StudentName = "尚未授权"
                    End If
                    系统配置程序.Start()
                    ' Starts the result window's data server, then records the login and swaps the
                    ' windows on the UI thread.
                    Session.GlobalState.ResultWindow.数据服务器.Start()
                    Session.GlobalState.LoginStatus = "已登陆"
                    Session.GlobalState.SessionId = TextBox2.Text
                    Me.Invoke(New MethodInvoker(Sub()
                    Session.GlobalState.ResultWindow.WindowState = FormWindowState.Maximized
                    Session.GlobalState.ResultWindow.Visible = True
                    Me.Visible() = False
                    End Sub))
                    机房服务开启 = True
                ElseIf str = "5" Then

                ElseIf str = "6" Then

                ElseIf str = "7" Then
                    ' "7": shows 屏幕 with 类别 3 and the payload as its message, after stopping
                    ' Timer1.
                    Dim farm3 As New 屏幕
                    farm3.类别 = 3
                    farm3.留言 = Mid(收到的信息, 2, Len(收到的信息) - 1)
                    Me.Invoke(New MethodInvoker(Sub()
                    Timer1.Enabled = False
                    farm3.ShowDialog()
                    End Sub))
                End If
            Loop
        Catch ex As Exception
            ' Any failure, including the zero-byte read, stops the timer and shows 屏幕 with 类别 1.
            Dim frm2 As New 屏幕
            frm2.类别 = 1
            Me.Invoke(New MethodInvoker(Sub()
            Timer1.Enabled = False
            frm2.ShowDialog()
            End Sub))
        End Try
    End Sub
    ''' <summary>
    ''' Downloads the image at 照片地址 into PictureBox1 on the 程序 thread; with On Error Resume Next a
    ''' failed request just leaves the picture unchanged.
    ''' </summary>
    Public Sub zaitu()
        On Error Resume Next
        Dim request As HttpWebRequest = WebRequest.Create(照片地址)
        Dim response As HttpWebResponse = request.GetResponse()
        PictureBox1.Image = Image.FromStream(response.GetResponseStream())
    End Sub
    ''' <summary>
    ''' With an open lab session the logout is a "4" sent on the socket; otherwise a logged-in
    ''' session reports logout to the web service, and a result of 0 or a network exception cancels
    ''' the close with a warning.
    ''' </summary>
    Private Sub shouye_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Session.GlobalState.HomeWindow.机房服务开启 And Session.GlobalState.HomeWindow.slianjie.connected Then
                Session.GlobalState.HomeWindow.slianjie.Send(Encoding.Unicode.GetBytes("4"))
            End If
            If Session.GlobalState.LoginStatus = "已登陆" And Not Session.GlobalState.HomeWindow.机房服务开启 Then
                Dim 学号 As String = Trim(Session.GlobalState.SessionId)
                ' The XOR key is day, exam code and month: on 5 March with exam code "A1" it is
                ' "5A13", so both sides must use the same calendar day.
                Dim xinxi As String = Now.Day & Trim(Session.GlobalState.ExamCode) & Now.Month
                学号 = Cryptography2.XorTextHelper.XorStrings(学号, xinxi)
                Dim pin As String = Cryptography2.XorTextHelper.XorStrings(Session.GlobalState.DefaultPin, xinxi)
                Dim Rz As New ServiceReference3.Service1Client
                ' Sends the exam code, the XOR'd SessionId, this form's session code and the XOR'd
                ' DefaultPin that Label2_Click derived.
                Dim 结果 As Integer = Rz.newtuichu(Session.GlobalState.ExamCode, 学号, 发送的錐錐码, pin)
                Rz.Abort()
                If 结果 = 0 Then
                    MsgBox("未能成功退出，请务必用本电脑再登陆并正常退出一次，否则可能导致不能登陆")
                    e.Cancel() = True
                End If

            End If
            End
        Catch ex As Exception
            MsgBox("网络正忙，未能及时退出，请片刻后再关闭" & vbCrLf & "如果未能正常关闭，可能会影响你下次登陆")
            e.Cancel() = True
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Repeats the web-service logout from FormClosing when the form is disposed, with no way to
    ''' cancel, then ends the program.
    ''' </summary>
    Private Sub shouye_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        If Session.GlobalState.LoginStatus = "已登陆" And Not Session.GlobalState.HomeWindow.机房服务开启 Then
            Dim 学号 As String = Trim(Session.GlobalState.SessionId)
            Dim xinxi As String = Now.Day & Trim(Session.GlobalState.ExamCode) & Now.Month
            学号 = Cryptography2.XorTextHelper.XorStrings(学号, xinxi)
            Dim pin As String = Cryptography2.XorTextHelper.XorStrings(Session.GlobalState.DefaultPin, xinxi)
            Dim Rz As New ServiceReference3.Service1Client
            Dim 结果 As Integer = Rz.newtuichu(Session.GlobalState.ExamCode, 学号, 发送的錐錐码, pin)
            Rz.Abort()
            If 结果 = 0 Then
                MsgBox("未能成功退出，请务必用本电脑再登陆并正常退出一次，否则可能导致不能登陆")
            End If
        End If
        End
    End Sub

    Private Sub shouye_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    ''' <summary>
    ''' Runs on 系统配置程序 after a lab login: hashes CPU and disk IDs (or a random fallback saved to
    ''' c:\wb.wb) with the session code, passes the code to ResultWindow and saves the exam code to
    ''' pz.wb, which shouye_Load later reads back into TextBox1.
    ''' </summary>
    Public Sub xitongshezhi()
        On Error Resume Next
        Dim bianm As String = GetCpuID() & GetDiskID()
        If bianm = "unknowunknow" Then
            bianm = 系统配置生成过.Next(11111111, 99999999)
            Microsoft.VisualBasic.FileIO.FileSystem.WriteAllText("c:\wb.wb", bianm, False)
        End If
        ' BitConverter.ToString gives 16 dash-separated hex pairs such as "AB-CD-…"; the loop
        ' below keeps pairs 0 to 4, giving 10 hex characters.
        bianm = BitConverter.ToString(CType(CryptoConfig.CreateFromName("MD5"), HashAlgorithm).ComputeHash(New UnicodeEncoding().GetBytes(Trim(bianm & 发送的錐錐码))))
        Dim suiji As String() = Split(bianm, "-")
        bianm = ""
        For tt As Integer = 0 To 4
            bianm &= suiji(tt)
        Next
        是否允许登陆 = True
        Session.GlobalState.ResultWindow.随机码 = 发送的錐錐码
        If Not IO.File.Exists(Session.GlobalState.AppDirectory & "\pz.wb") Then
            ' Closing the stream Create returns releases the file so WriteAllText can open it.
            IO.File.Create(Session.GlobalState.AppDirectory & "\pz.wb").Close()
        End If
        Microsoft.VisualBasic.FileIO.FileSystem.WriteAllText(Session.GlobalState.AppDirectory & "\pz.wb", Session.GlobalState.ExamCode, False)

    End Sub
    ''' <summary>
    ''' Resets PictureBox3 to the resource image and draws a red number from 1111 to 9998 at the
    ''' top-left, then five random red lines within the control's width and height.
    ''' </summary>
    Public Sub 绘制验证码()
        PictureBox3.Image = Nothing
        PictureBox3.Image = My.Resources.ImageEleven
        验证码 = 系统配置生成过.Next(1111, 9999)
        Dim P As Point, P1 As Point
        Dim i As Integer, j As Integer
        Dim g As Graphics
        Dim font As Font = New Font("宋体", 25)
        ' Drawing goes onto the Image object itself, so the resource image is reassigned first to
        ' start from a clean background.
        g = Graphics.FromImage(PictureBox3.Image)
        Dim W As Integer
        W = PictureBox3.Width
        Dim H As Integer
        H = PictureBox3.Height
        g.DrawString(验证码, font, Brushes.Red, 0, 0)
        i = 系统配置生成过.Next(0, H)
        j = 系统配置生成过.Next(0, W)
        P1.X = 系统配置生成过.Next(0, W)
        P1.Y = 系统配置生成过.Next(0, H)
        P.X = 系统配置生成过.Next(0, W)
        P.Y = 系统配置生成过.Next(0, H)
        g.DrawLine(Pens.Red, P1, P)
        P1.X = 系统配置生成过.Next(0, W)
        P1.Y = 系统配置生成过.Next(0, H)
        P.X = 系统配置生成过.Next(0, W)
        P.Y = 系统配置生成过.Next(0, H)
        g.DrawLine(Pens.Red, P1, P)
        P1.X = 系统配置生成过.Next(0, W)
        P1.Y = 系统配置生成过.Next(0, H)
        P.X = 系统配置生成过.Next(0, W)
        P.Y = 系统配置生成过.Next(0, H)
        g.DrawLine(Pens.Red, P1, P)
        P1.X = 系统配置生成过.Next(0, W)
        P1.Y = 系统配置生成过.Next(0, H)
        P.X = 系统配置生成过.Next(0, W)
        P.Y = 系统配置生成过.Next(0, H)
        g.DrawLine(Pens.Red, P1, P)
        P1.X = 系统配置生成过.Next(0, W)
        P1.Y = 系统配置生成过.Next(0, H)
        P.X = 系统配置生成过.Next(0, W)
        P.Y = 系统配置生成过.Next(0, H)
        g.DrawLine(Pens.Red, P1, P)
    End Sub
    ''' <summary>
    ''' A named mutex detects another running copy; when the mutex already existed (a is False),
    ''' this instance closes ResultWindow and itself. Static keeps the Mutex object alive across
    ''' calls.
    ''' </summary>
    Public Sub Main()
        Dim a As Boolean = True
        Static mut As New System.Threading.Mutex(True, "SampleForma", a)

        If a = True Then
            mut.ReleaseMutex()
        Else
            Session.GlobalState.ResultWindow.Close()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Makes this form the only HomeWindow, turns off cross-thread checks so worker threads can
    ''' touch controls, derives the machine code and token file, fetches the server notice and
    ''' starts the lab connection thread.
    ''' </summary>
    Private Sub shouye_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not IsNothing(Session.GlobalState.HomeWindow) Then
            Session.GlobalState.HomeWindow.Close()
        End If
        Session.GlobalState.HomeWindow = Me
        ' Needed because zaitu, WaitData and 机房链接2 set control properties without Invoke.
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        Main()
        Dim daixu As String()
        Dim 原身份证 As String
        Dim 文件信息 As FileInfo = New FileInfo(Session.GlobalState.AppDirectory & "\sk.dll")
        If Not 文件信息.Exists Then
            File.Create(Session.GlobalState.AppDirectory & "\sk.dll").Close()
        End If
        原身份证 = 文件信息.CreationTime
        原身份证 = 原身份证 & GetCpuID() & GetDiskID() & GetMacAddresses()
        If 原身份证 = "unknowunknow" Then
            原身份证 = 系统配置生成过.Next(11111111, 99999999)
            Microsoft.VisualBasic.FileIO.FileSystem.WriteAllText("c:\wb.wb", 原身份证, False)
        End If
        原身份证 = BitConverter.ToString(CType(CryptoConfig.CreateFromName("MD5"), HashAlgorithm).ComputeHash(New UnicodeEncoding().GetBytes(Trim(原身份证))))
        daixu = Split(原身份证, "-")
        For i As Integer = 0 To daixu.Length - 1
            JiQiMa &= daixu(i)
        Next
        ' The MD5 hex has 32 characters; Mid takes characters 2 to 11, so "0123456789ABCDEF…"
        ' becomes "123456789A".
        JiQiMa = Mid(JiQiMa, 2, 10)
        ''--私钥--''
        私钥生存的时候 = 系统配置生成过.Next(0, 222)
        私钥(0) = 私钥生存的时候
        ' Writes the first token that Timer1_Tick expects to read back.
        IO.File.WriteAllBytes(Session.GlobalState.AppDirectory & "\sk.dll", 私钥)
        ''--私钥--''
        Try
            Session.GlobalState.StudentName = "False"
            校区 = "无"
            Dim 向远程申请信息 As New ServiceReference3.Service1Client
            ' The notice comes as "$R%"-separated text: notice, update time, photo address,
            ' authorization code; fewer than four fields throws into the catch, skipping the
            ' photo, the pz.wb prefill and the lab thread.
            Dim 返回值 As String = 向远程申请信息.xitong
            向远程申请信息.Abort()
            绘制验证码()
            Dim 收到信息 As String() = Split(返回值, "$R%")
            公告 = 收到信息(0)
            更新时间 = 收到信息(1)
            照片地址 = 收到信息(2)
            授权码 = 收到信息(3)
            Label5.Text = "服务器通知：" & 更新时间
            If Mid(照片地址, 1, 4) = "http" Then
                程序.Start()
            End If
            If IO.File.Exists(Session.GlobalState.AppDirectory & "\pz.wb") Then
                Dim 账号 As String = IO.File.ReadAllText(Session.GlobalState.AppDirectory & "\pz.wb", System.Text.Encoding.Default)
                TextBox1.Text = 账号
            End If
            ' The lab connection thread starts only after the notice was retrieved, since it sits
            ' inside the Try.
            jhxinxi.Start()

        Catch ex As Exception
            Label5.Text = "未能正确获取服务器通知"

        End Try
        绘制验证码()
    End Sub

    Private Sub TextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If 是否允许登陆 Then
            MsgBox("您已经登陆，若想更换账号，请先关闭程序，然后重新启动", 0, "您已登陆")
        Else
            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' Lets a user in without checking: credentials are set to the placeholder "无", the session is
    ''' marked unauthorized and ResultWindow is shown.
    ''' </summary>
    Private Sub 免验证用户HH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Session.GlobalState.StudentName = "未授权"
        Session.GlobalState.UserName = "无"
        Session.GlobalState.UserPassword = "无"
        Session.GlobalState.UserToken = "无"
        Session.GlobalState.ResultWindow.WindowState = FormWindowState.Maximized
        Session.GlobalState.ResultWindow.Visible = True
        Me.Visible() = False
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        If 网卡MAC地址 = 0 Then
            网卡MAC地址 = 1
        Else
            网卡MAC地址 = 0
        End If
    End Sub
    Private Sub Label3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If 网卡MAC地址 = 1 Then
            网卡MAC地址 = 2
        Else
            网卡MAC地址 = 0
        End If
    End Sub

    Private Sub Label8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Process.Start("http://www.exam-site.example")
    End Sub
    ''' <summary>
    ''' Label8 turns red on hover; moving over the form's own surface turns it back to yellow.
    ''' </summary>
    Private Sub Label8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label8.MouseMove
        Label8.ForeColor = Color.Red
    End Sub
    Private Sub shouye_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Label8.ForeColor = Color.Yellow
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

    End Sub

    ''' <summary>
    ''' Clears the "密码" placeholder and turns on masking the first time the box is clicked.
    ''' </summary>
    Private Sub TextBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Click
        If TextBox2.Text = "密码" Then
            TextBox2.Text = ""
            TextBox2.PasswordChar = "*"
        End If
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Each tick reads sk.dll back; if its first byte is not the value this instance last wrote,
    ''' the session is marked logged out and both windows close. A new random byte is then written,
    ''' and heartbeats go out if a lab code was received.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        私钥 = IO.File.ReadAllBytes(Session.GlobalState.AppDirectory & "\sk.dll")
        If 私钥(0) <> 私钥生存的时候 Then
            Session.GlobalState.LoginStatus = "未登录"
            Session.GlobalState.ResultWindow.Close()
            Me.Close()
        End If
        私钥生存的时候 = 系统配置生成过.Next(0, 222)
        私钥(0) = 私钥生存的时候
        IO.File.WriteAllBytes(Session.GlobalState.AppDirectory & "\sk.dll", 私钥)
        Try
            If 接收到的錐錐码 <> 0 Then
                发送的无回应计数 = 发送的无回应计数 + 1
                ' The counter rises once per tick and only a "2" reply resets it, so three ticks
                ' in a row without a reply reach 3 and stop Timer1 behind the 屏幕 dialog.
                If 发送的无回应计数 >= 3 Then
                    Dim frm2 As New 屏幕
                    frm2.类别 = 2
                    frm2.留言 = ""
                    Timer1.Enabled = False
                    frm2.ShowDialog()

                End If
                If slianjie.connected Then
                    ' The heartbeat is "2" followed by the received code in decimal, so code 12345
                    ' is sent as "212345".
                    slianjie.Send(Encoding.Unicode.GetBytes("2" & 接收到的錐錐码))
                End If
            End If
            gjTextBox2 += 1
        Catch ex As Exception
            ' A send failure is ignored; the next tick tries again.
            Exit Sub

        End Try
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Process.Start("http://www.exam-site.example/zhuce.aspx")
    End Sub

    ''' <summary>
    ''' Login handler: checks the captcha, lets "guest" straight in, sends XOR-protected credentials
    ''' with the session code and machine code, then unpacks the reply to derive the pin,
    ''' authorization and account tier before either showing the profile panel or opening
    ''' ResultWindow.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If TextBox2.Text = "" Then Exit Sub
        If Val(TextBox3.Text) <> 验证码 Then
            MsgBox("验证码不正确")
            绘制验证码()
            Exit Sub
        End If
        If TextBox1.Text = "guest" Then
            Session.GlobalState.ResultWindow.WindowState = FormWindowState.Maximized
            Session.GlobalState.ResultWindow.Visible = True
            Me.Visible() = False
            Exit Sub
        End If
        Dim diyimiyao As String
        Dim ziziT As String
        ' On 5 March the key is "53"; the account is XOR'd with it, and that result becomes the
        ' key for the password.
        Dim 仪式 As String = Now.Day & Now.Month
        仪式 = Cryptography2.XorTextHelper.XorStrings(Trim(TextBox1.Text), 仪式)
        diyimiyao = Cryptography2.XorTextHelper.XorStrings(Trim(TextBox2.Text), 仪式)
        Dim guc As New ServiceReference3.Service1Client
        ' The reply is XOR'd with the account name; after undoing that, "0" means the account or
        ' password was rejected.
        Dim daixu As String = guc.newhedui(TextBox1.Text, diyimiyao, 仪式, 发送的錐錐码, JiQiMa)
        guc.Abort()
        daixu = Cryptography2.XorTextHelper.XorStrings(daixu, Trim(TextBox1.Text))
        If daixu = "0" Then
            MsgBox("账号或密码错误！", 0, "登陆失败")
            Me.TextBox1.Text = ""
            Me.TextBox2.Text = ""
            绘制验证码()
            Exit Sub
        Else
            ' Reply fields 1 and 3 through 13 are read below; a reply with fewer than 14 fields
            ' throws.
            Dim 缓存 As String() = Split(daixu, "$R%")
            Session.GlobalState.ExamCode = 缓存(1)
            Session.GlobalState.UserPassword = 缓存(4)
            Session.GlobalState.ClassName = 缓存(5)
            临时 = 缓存(5)
            Session.GlobalState.UserToken = 缓存(6)
            Session.GlobalState.UserName = 缓存(7)
            账号密码 = 缓存(8)
            ziziT = "1ilo0 'OI`"
            仪式 = "."
            ziziT = "cfgr(j^$ @"
            仪式 = "!"
            ' Pin derivation from field 10: add 6804, swap first and last digits, then map each
            ' digit d to the (d+1)th character of ziziT after a "!" prefix; "1000" gives 7804,
            ' then "4807", then characters 5, 9, 1 and 8.
            daixu = 缓存(10)
            ' The length is taken before the addition, so a sum that gains a digit is cut: "5000"
            ' gives 11804 and then "0181".
            Dim changdu As Integer = daixu.Length
            daixu = (Val(daixu)) + 6804
            daixu = Mid(daixu, changdu, 1) & Mid(daixu, 2, changdu - 2) & Mid(daixu, 1, 1)
            For yty As Integer = 1 To changdu
                仪式 &= Mid(ziziT, Val(Mid(daixu, yty, 1)) + 1, 1)
            Next
            Session.GlobalState.DefaultPin = 仪式
            ' A pin mismatch means the account is logged in elsewhere, unless field 12 equals "O"
            ' plus this machine's JiQiMa, which lets the same computer log in again.
            If 缓存(9) <> 仪式 Then
                If "O" & JiQiMa = 缓存(12) Then
                Else
                    MsgBox("抱歉，该账号已经登陆。" & vbCrLf & "如果您上次没有正确退出，请到您最近一次使用过的电脑上登陆并正确退出", , "账号已登陆")
                    Exit Sub

                End If
            End If

            Select Case Session.GlobalState.ClassName
                Case "0"
                    Session.GlobalState.ClassName = "多媒体技术应用"
                Case "1"
                    Session.GlobalState.ClassName = "网络技术及应用"
                Case "2"
                    Session.GlobalState.ClassName = "算法与程序设计"
                Case "3"

            End Select
            ' Same scheme with 1234 and a "." prefix; a match with field 3 marks the account
            ' authorized and, if the lab socket is connected, sends it the credentials message.
            ziziT = "1ilo0 ~OI`"
            仪式 = "."
            daixu = 缓存(10)
            changdu = daixu.Length
            daixu = (Val(daixu)) + 1234
            daixu = Mid(daixu, changdu, 1) & Mid(daixu, 2, changdu - 2) & Mid(daixu, 1, 1)
            For yty As Integer = 1 To changdu
                仪式 &= Mid(ziziT, Val(Mid(daixu, yty, 1)) + 1, 1)
            Next
            If 仪式 = 缓存(3) Then
                Session.GlobalState.StudentName = "已授权"
                If slianjie.connected Then
                    slianjie.Send(Encoding.Unicode.GetBytes("1" & Session.GlobalState.ExamCode & "$R%" & TextBox2.Text & "$R%" & Session.GlobalState.UserPassword & "$R%" & 缓存(4) & "$R%" & 缓存(5) & "$R%" & Session.GlobalState.UserName & "$R%" & 账号密码 & "$R%"))
                End If
            Else
                Session.GlobalState.StudentName = "尚未授权"
            End If
            仪式 = ""
            ' Tier decoding: from the second character of field 13, each listed symbol maps to a
            ' digit and others are dropped, first and last digits swap, and field 10 is
            ' subtracted; "#0 *1" gives "1234", then "4231", and with field 10 "3120" the result
            ' 1111 selects the first tier.
            Dim yi As Integer = 缓存(13).Length
            Dim daixu1 As String
            For ji As Integer = 2 To yi
                daixu1 = Mid(缓存(13), ji, 1)
                Select Case daixu1
                    Case "-"
                        仪式 &= "0"
                    Case "0"
                        仪式 &= "1"
                    Case " "
                        仪式 &= "2"
                    Case "*"
                        仪式 &= "3"
                    Case "1"
                        仪式 &= "4"
                    Case "2"
                        仪式 &= "5"
                    Case "z"
                        仪式 &= "6"
                    Case "s"
                        仪式 &= "7"
                    Case "x"
                        仪式 &= "8"
                    Case ">"
                        仪式 &= "9"
                End Select
            Next
            仪式 = Mid(仪式, yi - 1, 1) & Mid(仪式, 2, yi - 3) & Mid(仪式, 1, 1)
            仪式 = Val(仪式) - Val(缓存(10))
            ' Only 1111, 2222, 3333 and 4444 are accepted; each sets ScoreTotal and the greeting
            ' on ResultWindow, and any other value clears authorization and stops the login.
            Select Case 仪式
                Case "1111"
                    Session.GlobalState.ScoreTotal = 1
                    Session.GlobalState.ResultWindow.Label3.Text = "您好，" & Session.GlobalState.UserName & "。您是尊享版用户"
                Case "2222"
                    Session.GlobalState.ScoreTotal = 2
                    Session.GlobalState.ResultWindow.Label3.Text = "您好，" & Session.GlobalState.UserName & "。您是正式版用户"
                Case "3333"
                    Session.GlobalState.ScoreTotal = 3
                    Session.GlobalState.ResultWindow.Label3.Text = "您好。该账号尚未开通，请联系经销商。"
                Case "4444"
                    Session.GlobalState.ScoreTotal = 4
                    Session.GlobalState.ResultWindow.Label3.Text = "您好，" & Session.GlobalState.UserName & "。您是补考版用户"
                Case Else
                    Session.GlobalState.ScoreTotal = 0
                    Session.GlobalState.StudentName = "未授权"
                    MsgBox("该账号版本不匹配，已记录在案。")
                    Exit Sub

            End Select

            ' When fields 1 and 10 match, the profile panel is shown and the region list is filled
            ' with distinct column 1 values from 学校; the session counts as logged in but stays on
            ' this form until Button1 succeeds.
            If 缓存(1) = 缓存(10) Then
                Panel1.Left = 12
                Panel1.Visible = True
                Dim 数据查询2 As New System.Data.OleDb.OleDbDataAdapter("select * from 学校", Session.GlobalState.BankConnection)
                数据查询2.Fill(账号总表)
                Dim 存在 As Boolean = False
                For i As Integer = 0 To 账号总表.Rows.Count - 1
                    存在 = False
                    For ii As Integer = 0 To ComboBox1.Items.Count - 1
                        If 账号总表.Rows(i)(1) = ComboBox1.Items(ii) Then
                            存在 = True
                            Exit For
                        End If
                    Next
                    If Not 存在 Then
                        ComboBox1.Items.Add(账号总表.Rows(i)(1))
                    End If
                Next
                Session.GlobalState.LoginStatus = "已登陆"
                Session.GlobalState.SessionId = TextBox2.Text
            Else
                启动新窗口()
            End If
        End If


    End Sub
    ''' <summary>
    ''' Gives ResultWindow the session code, starts its data server, records the login with
    ''' TextBox2's text as SessionId (which logout sends back) and swaps the windows.
    ''' </summary>
    Public Sub 启动新窗口()
        Session.GlobalState.ResultWindow.随机码 = 发送的錐錐码
        Session.GlobalState.ResultWindow.数据服务器.Start()
        Session.GlobalState.LoginStatus = "已登陆"
        Session.GlobalState.SessionId = TextBox2.Text
        Session.GlobalState.ResultWindow.WindowState = FormWindowState.Maximized
        Session.GlobalState.ResultWindow.Visible = True
        Me.Visible() = False

    End Sub
    Private Sub Label4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        绘制验证码()
    End Sub
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Process.Start("http://exam-site.example/zhaohui.aspx")

    End Sub
    Private Sub TextBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        If TextBox1.Text = "账号" Then
            TextBox1.Text = ""
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Rebuilds ComboBox2 with the distinct column 2 values of rows whose column 1 matches the
    ''' chosen region.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim cunzai As Boolean = False
        ComboBox2.Items.Clear()
        For i As Integer = 0 To 账号总表.Rows.Count - 1
            cunzai = False
            If 账号总表.Rows(i)(1) = ComboBox1.Text Then
                For ii As Integer = 0 To ComboBox2.Items.Count - 1
                    If 账号总表.Rows(i)(2) = ComboBox2.Items(ii) Then
                        cunzai = True
                        Exit For
                    End If
                Next
                If Not cunzai Then
                    ComboBox2.Items.Add(账号总表.Rows(i)(2))
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds ComboBox3 with the distinct column 3 values of rows matching both the region and
    ''' the county.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Dim cunzai As Boolean = False
        ComboBox3.Items.Clear()
        For i As Integer = 0 To 账号总表.Rows.Count - 1
            cunzai = False
            If 账号总表.Rows(i)(1) = ComboBox1.Text And 账号总表.Rows(i)(2) = ComboBox2.Text Then
                For ii As Integer = 0 To ComboBox3.Items.Count - 1
                    If 账号总表.Rows(i)(3) = ComboBox3.Items(ii) Then
                        cunzai = True
                        Exit For
                    End If
                Next
                If Not cunzai Then
                    ComboBox3.Items.Add(账号总表.Rows(i)(3))
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Checks that region, county and school are chosen (placeholder text counts as empty) and that
    ''' TextBox4 and TextBox5 are filled, then sends the profile with a module number.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.Text = "选择所在地区" Or ComboBox1.Text = "" Then
            MsgBox("地区选择错误")
            Exit Sub
        End If
        If ComboBox2.Text = "选择所在区县" Or ComboBox2.Text = "" Then
            MsgBox("区县选择错误")
            Exit Sub
        End If
        If ComboBox3.Text = "选择所在学校" Or ComboBox3.Text = "" Then
            MsgBox("学校选择错误")
            Exit Sub
        End If
        If TextBox4.Text = "" Or TextBox5.Text = "" Then
            MsgBox("邮箱及姓名均不可为空")
            Exit Sub
        End If
        Dim mokuai As Integer = 1
        ' Any course text not listed keeps the default module 1.
        Select Case ComboBox4.Text
            Case "网络技术及应用"
                mokuai = 1
            Case "多媒体技术应用"
                mokuai = 0
            Case "算法与程序设计"
                mokuai = 2
        End Select
        Dim Rz As New ServiceReference3.Service1Client
        Dim 结果 As Integer = Rz.完善信息(TextBox1.Text, TextBox2.Text, ComboBox3.Text, TextBox4.Text, TextBox5.Text, mokuai)
        Rz.Abort()
        ' On success the new value is kept as ExamCode and the form closes, which runs the logout
        ' in shouye_FormClosing because the session is marked logged in.
        If 结果 = 1 Then
            MsgBox("资料录入成功，请重新登录")
            Session.GlobalState.ExamCode = TextBox4.Text
            Me.Close()
        Else
            MsgBox("抱歉，该邮箱号可能已被使用")
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://exam-site.example/zhaohui.aspx")
    End Sub

    Private Sub Label1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Process.Start("http://www.exam-site.example/chanpin.aspx")
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

End Class
